' Adds typed accessors for the columns of the dt760_029 table to the nested row class _760_029Row,
' which is part of the partial dataset class ds760_Obbligatori. Most fields are Int64 and come as
' a pair of overloads. The parameterless one reads and writes. The read-only one takes a Boolean
' flag and passes it on. Every read fetches the cell by its DataColumn object and hands it, with
' the column name, to GetFieldlong or GetFieldShort. Every write goes to SetField, so the
' conversion and storage rules live in DataRowBase. Rip_Bil is the one Int16 field, and it filters
' values before they are written.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase


#Region "C.1"
        '────────────────────────────────────────────────────────────
        ''' <summary>
        '''   Campo: A2022_Prov <br/>
        ''' </summary>
        Public Overloads ReadOnly Property A2022_Prov(ByVal bolNegative As Boolean) As Int64
            Get
                ' The getter passes three things to GetFieldlong: the cell object taken from the
                ' row by column, that column's name, and the caller's flag unchanged. How the flag
                ' shapes the Int64 result is decided inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(Me.dt760_029.A2022_ProvColumn), Me.dt760_029.A2022_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	A2022_Comuni
        ''' Nome logico:	A2022_Comuni
        ''' Tipo:	Int64
        Public Overloads Property A2022_Comuni() As Int64
            Get
                ' The parameterless getter hard-codes the flag to False, so row.A2022_Comuni and
                ' row.A2022_Comuni(False) make the identical GetFieldlong call and return the same
                ' value.
                Return Me.GetFieldlong(Me(Me.dt760_029.A2022_ComuniColumn), Me.dt760_029.A2022_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' This setter does no range check of bridator own, unlike Rip_Bil. Any Int64 value,
                ' including a negative one or zero, is handed to SetField as given. The column
                ' name travels with the value so SetField knows which field it is writing.
                Me.SetField(Me(Me.dt760_029.A2022_ComuniColumn), Value, Me.dt760_029.A2022_ComuniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: A2022_Comuni <br/>
        ''' </summary>
        Public Overloads ReadOnly Property A2022_Comuni(ByVal bolNegative As Boolean) As Int64
            Get
                ' Visual Basic picks between the two A2022_Comuni overloads by argument list. This
                ' flag-taking one is ReadOnly, so any assignment to A2022_Comuni always binds to
                ' the parameterless property above.
                Return Me.GetFieldlong(Me(Me.dt760_029.A2022_ComuniColumn), Me.dt760_029.A2022_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "C.2"


        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_Beni
        ''' Nome logico:	Med_Beni
        ''' Tipo:	Int64
        Public Overloads Property Med_Beni() As Int64
            Get
                ' The cell is located by the DataColumn object from dt760_029, while the name goes
                ' as a separate string. If a column is renamed or swapped, both arguments must be
                ' changed together in every accessor for that column, or GetFieldlong would
                ' receive a value and a name that disagree.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_BeniColumn), Me.dt760_029.Med_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The write mirrors the read: the current cell object, the new Int64 and the
                ' column name are all given to SetField, which decides how the cell is actually
                ' updated.
                Me.SetField(Me(Me.dt760_029.Med_BeniColumn), Value, Me.dt760_029.Med_BeniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_Beni <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_Beni(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same shape as the A2022_Comuni overload. For example, row.Med_Beni(True) reaches
                ' GetFieldlong with True, while plain row.Med_Beni reaches it with False.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_BeniColumn), Me.dt760_029.Med_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_ImmA10
        ''' Nome logico:	Med_ImmA10
        ''' Tipo:	Int64
        Public Overloads Property Med_ImmA10() As Int64
            Get
                ' Med_ImmA10 uses its own column object both to index the row and to supply the
                ' name. Copying this block for a new field means replacing the column in all three
                ' places.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ImmA10Column), Me.dt760_029.Med_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' No filtering happens here, so zero and negative amounts reach SetField exactly
                ' as assigned.
                Me.SetField(Me(Me.dt760_029.Med_ImmA10Column), Value, Me.dt760_029.Med_ImmA10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_ImmA10 <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_ImmA10(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload differs from the getter above only in forwarding the
                ' caller's flag instead of False.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ImmA10Column), Me.dt760_029.Med_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_ImmAb
        ''' Nome logico:	Med_ImmAb
        ''' Tipo:	Int64
        Public Overloads Property Med_ImmAb() As Int64
            Get
                ' Med_ImmAb is read through the same GetFieldlong path. Any conversion of the
                ' stored object to Int64 happens inside GetFieldlong, not in this property.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ImmAbColumn), Me.dt760_029.Med_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The value is passed through untouched, with the Med_ImmAb column name alongside
                ' it.
                Me.SetField(Me(Me.dt760_029.Med_ImmAbColumn), Value, Me.dt760_029.Med_ImmAbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_ImmAb <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_ImmAb(ByVal bolNegative As Boolean) As Int64
            Get
                ' There is no setter on this overload, so Med_ImmAb(flag) can only be read.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ImmAbColumn), Me.dt760_029.Med_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_Imm
        ''' Nome logico:	Med_Imm
        ''' Tipo:	Int64
        Public Overloads Property Med_Imm() As Int64
            Get
                ' Med_Imm follows the C.2 pattern: a getter with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ImmColumn), Me.dt760_029.Med_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField receives the Med_Imm cell, the value and the column name, in the same
                ' order as every other Int64 setter in this file.
                Me.SetField(Me(Me.dt760_029.Med_ImmColumn), Value, Me.dt760_029.Med_ImmColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_Imm <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_Imm(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing False here gives the same call as the parameterless Med_Imm getter.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ImmColumn), Me.dt760_029.Med_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_Altre
        ''' Nome logico:	Med_Altre
        ''' Tipo:	Int64
        Public Overloads Property Med_Altre() As Int64
            Get
                ' Med_Altre's getter depends on dt760_029 exposing Med_AltreColumn. That column
                ' object is fetched on every access rather than cached in the row.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_AltreColumn), Me.dt760_029.Med_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Any Int64 is accepted here, in contrast with the 0 or 1 filter on Rip_Bil.
                Me.SetField(Me(Me.dt760_029.Med_AltreColumn), Value, Me.dt760_029.Med_AltreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_Altre <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_Altre(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag goes straight through to GetFieldlong. No other argument
                ' changes between this overload and the getter.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_AltreColumn), Me.dt760_029.Med_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_Ricavi
        ''' Nome logico:	Med_Ricavi
        ''' Tipo:	Int64
        Public Overloads Property Med_Ricavi() As Int64
            Get
                ' Med_Ricavi's getter is identical in form to the other C.2 getters, differing
                ' only in which column object it uses.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_RicaviColumn), Me.dt760_029.Med_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Assigning to Med_Ricavi hands the value to SetField without any check on sign or
                ' size.
                Me.SetField(Me(Me.dt760_029.Med_RicaviColumn), Value, Me.dt760_029.Med_RicaviColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_Ricavi <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                ' row.Med_Ricavi(True) and row.Med_Ricavi(False) differ only in the flag that
                ' GetFieldlong receives.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_RicaviColumn), Me.dt760_029.Med_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_IncRim
        ''' Nome logico:	Med_IncRim
        ''' Tipo:	Int64
        Public Overloads Property Med_IncRim() As Int64
            Get
                ' Med_IncRim is the last field in C.2 and is read with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_IncRimColumn), Me.dt760_029.Med_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' As in the other setters, SetField gets the Med_IncRim column name so it knows
                ' which field is being written.
                Me.SetField(Me(Me.dt760_029.Med_IncRimColumn), Value, Me.dt760_029.Med_IncRimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_IncRim <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_IncRim(ByVal bolNegative As Boolean) As Int64
            Get
                ' This read-only variant is the only way to read Med_IncRim with a caller-chosen
                ' flag.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_IncRimColumn), Me.dt760_029.Med_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C.3"

        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_Prov
        ''' Nome logico:	Med_Prov
        ''' Tipo:	Int64
        Public Overloads Property Med_Prov() As Int64
            Get
                ' The C.3 fields keep the same pattern. Med_Prov reads through GetFieldlong with
                ' False.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ProvColumn), Me.dt760_029.Med_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Med_Prov values go to SetField unchanged, including zero and negatives.
                Me.SetField(Me(Me.dt760_029.Med_ProvColumn), Value, Me.dt760_029.Med_ProvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_Prov <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_Prov(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is forwarded as given. The overload has no setter, so writes use the
                ' parameterless Med_Prov.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ProvColumn), Me.dt760_029.Med_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	Med_Comuni
        ''' Nome logico:	Med_Comuni
        ''' Tipo:	Int64
        Public Overloads Property Med_Comuni() As Int64
            Get
                ' Med_Comuni uses its own column object, not A2022_Comuni's, even though the two
                ' names end alike. Keep them apart when editing.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ComuniColumn), Me.dt760_029.Med_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The write goes to the Med_Comuni cell with the Med_Comuni name, so a mismatched
                ' pair here would reach SetField with the wrong field identity.
                Me.SetField(Me(Me.dt760_029.Med_ComuniColumn), Value, Me.dt760_029.Med_ComuniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: Med_Comuni <br/>
        ''' </summary>
        Public Overloads ReadOnly Property Med_Comuni(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the last flag-taking overload in C.3. It is identical in form to the
                ' others.
                Return Me.GetFieldlong(Me(Me.dt760_029.Med_ComuniColumn), Me.dt760_029.Med_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region

#Region "D"

        ''' <summary>
        ''' Rip_Bil differs from the rest of the row. It is an Int16, it has no flag-taking
        ''' overload, and it lacks the Overloads modifier.
        ''' </summary>
        Public Property Rip_Bil() As System.Int16
            Get
                ' GetFieldShort takes no flag, and the getter applies no 0 or 1 filter. Whatever
                ' value the cell holds is returned as GetFieldShort converts it.
                Return Me.GetFieldShort(Me(Me.dt760_029.Rip_BilColumn), Me.dt760_029.Rip_BilColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The check is a substring test on the number's text against "0|1". For example, 0
                ' gives "0" and 1 gives "1", both of which are found. 2 gives "2", 10 gives "10"
                ' and -1 gives "-1", none of which are found, so those values are rejected. In
                ' practice only 0 and 1 pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value does not raise an exception. A modal message box is shown,
                    ' the setter returns normally and the cell keeps bridator previous value. A caller
                    ' that assigns and then reads back may therefore see the old value, and code
                    ' running without a user interface will still block on this dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rip_Bil della tabella 760_029", Value.ToString))
                Else
                    ' Only a value that passed the 0 or 1 test reaches SetField, which is given
                    ' the Rip_Bil column name like the Int64 setters.
                    Me.SetField(Me(Me.dt760_029.Rip_BilColumn), Value, Me.dt760_029.Rip_BilColumn.ColumnName)
                End If
            End Set
        End Property

#End Region

#Region "Rigo E"

        '────────────────────────────────────────────────────────────
        ''' Colonna:	S117_c1
        ''' Nome logico:	S117_c1
        ''' Tipo:	Int64
        Public Overloads Property S117_c1() As Int64
            Get
                ' The "Rigo E" fields use the Int64 pattern again. S117, S118 and S119 each have a
                ' c1 and a c4 column, and S120_c1 closes the region.
                Return Me.GetFieldlong(Me(Me.dt760_029.S117_c1Column), Me.dt760_029.S117_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes to S117_c1 go straight to SetField with no range check.
                Me.SetField(Me(Me.dt760_029.S117_c1Column), Value, Me.dt760_029.S117_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: S117_c1 <br/>
        ''' </summary>
        Public Overloads ReadOnly Property S117_c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag reaches GetFieldlong unchanged, alongside the S117_c1 cell and
                ' its name.
                Return Me.GetFieldlong(Me(Me.dt760_029.S117_c1Column), Me.dt760_029.S117_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	S117_c4
        ''' Nome logico:	S117_c4
        ''' Tipo:	Int64
        Public Overloads Property S117_c4() As Int64
            Get
                ' S117_c4 is addressed by its own column object. Confusing it with S117_c1 would
                ' silently read the other cell.
                Return Me.GetFieldlong(Me(Me.dt760_029.S117_c4Column), Me.dt760_029.S117_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The value goes to SetField as assigned, paired with the S117_c4 column name.
                Me.SetField(Me(Me.dt760_029.S117_c4Column), Value, Me.dt760_029.S117_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: S117_c4 <br/>
        ''' </summary>
        Public Overloads ReadOnly Property S117_c4(ByVal bolNegative As Boolean) As Int64
            Get
                ' This read-only overload for S117_c4 exists only to pass a caller-chosen flag.
                Return Me.GetFieldlong(Me(Me.dt760_029.S117_c4Column), Me.dt760_029.S117_c4Column.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	S118_c1
        ''' Nome logico:	S118_c1
        ''' Tipo:	Int64
        Public Overloads Property S118_c1() As Int64
            Get
                ' S118_c1 reads with the flag fixed at False, like every parameterless getter
                ' here.
                Return Me.GetFieldlong(Me(Me.dt760_029.S118_c1Column), Me.dt760_029.S118_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' No filtering is applied. Any Int64 reaches SetField.
                Me.SetField(Me(Me.dt760_029.S118_c1Column), Value, Me.dt760_029.S118_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: S118_c1 <br/>
        ''' </summary>
        Public Overloads ReadOnly Property S118_c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' Compared with the getter above, only the flag argument changes.
                Return Me.GetFieldlong(Me(Me.dt760_029.S118_c1Column), Me.dt760_029.S118_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	S118_c4
        ''' Nome logico:	S118_c4
        ''' Tipo:	Int64
        Public Overloads Property S118_c4() As Int64
            Get
                ' S118_c4 pairs with S118_c1, and the two differ only in the column object used.
                Return Me.GetFieldlong(Me(Me.dt760_029.S118_c4Column), Me.dt760_029.S118_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The S118_c4 cell, the value and the name are passed to SetField in the usual
                ' order.
                Me.SetField(Me(Me.dt760_029.S118_c4Column), Value, Me.dt760_029.S118_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: S118_c4 <br/>
        ''' </summary>
        Public Overloads ReadOnly Property S118_c4(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag-taking read for S118_c4 cannot be assigned to.
                Return Me.GetFieldlong(Me(Me.dt760_029.S118_c4Column), Me.dt760_029.S118_c4Column.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	S119_c1
        ''' Nome logico:	S119_c1
        ''' Tipo:	Int64
        Public Overloads Property S119_c1() As Int64
            Get
                ' S119_c1 follows the same GetFieldlong read with False.
                Return Me.GetFieldlong(Me(Me.dt760_029.S119_c1Column), Me.dt760_029.S119_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Values for S119_c1 are written unchecked through SetField.
                Me.SetField(Me(Me.dt760_029.S119_c1Column), Value, Me.dt760_029.S119_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: S119_c1 <br/>
        ''' </summary>
        Public Overloads ReadOnly Property S119_c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is passed through unchanged for S119_c1.
                Return Me.GetFieldlong(Me(Me.dt760_029.S119_c1Column), Me.dt760_029.S119_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	S119_c4
        ''' Nome logico:	S119_c4
        ''' Tipo:	Int64
        Public Overloads Property S119_c4() As Int64
            Get
                ' S119_c4 is read from its own column, which must match the name passed in the
                ' same call.
                Return Me.GetFieldlong(Me(Me.dt760_029.S119_c4Column), Me.dt760_029.S119_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField receives the S119_c4 column name with the new value.
                Me.SetField(Me(Me.dt760_029.S119_c4Column), Value, Me.dt760_029.S119_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: S119_c4 <br/>
        ''' </summary>
        Public Overloads ReadOnly Property S119_c4(ByVal bolNegative As Boolean) As Int64
            Get
                ' This read-only overload is the flagged counterpart of S119_c4.
                Return Me.GetFieldlong(Me(Me.dt760_029.S119_c4Column), Me.dt760_029.S119_c4Column.ColumnName, bolNegative)
            End Get
        End Property


        '────────────────────────────────────────────────────────────
        ''' Colonna:	S120_c1
        ''' Nome logico:	S120_c1
        ''' Tipo:	Int64
        Public Overloads Property S120_c1() As Int64
            Get
                ' S120_c1 is the last Int64 field. Its getter fixes the flag at False.
                Return Me.GetFieldlong(Me(Me.dt760_029.S120_c1Column), Me.dt760_029.S120_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Any Int64 assigned to S120_c1 is handed to SetField without checks.
                Me.SetField(Me(Me.dt760_029.S120_c1Column), Value, Me.dt760_029.S120_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''   Campo: S120_c1 <br/>
        ''' </summary>
        Public Overloads ReadOnly Property S120_c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' This final read-only overload forwards the caller's flag for S120_c1 to
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_029.S120_c1Column), Me.dt760_029.S120_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


    End Class


End Class
