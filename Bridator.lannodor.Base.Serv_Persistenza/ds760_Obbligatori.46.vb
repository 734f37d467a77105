' Exposes the columns of one dt760_029 row as typed properties, covering N19, N20, N21 and a group
' of N22 fields. Most columns get two accessors: a parameterless read/write property whose getter
' always passes False as the flag, and a read-only overload that takes bolNegative and reads the
' same column with the caller's flag. Long columns are read through GetFieldlong, and the four
' Decimal N22 ...Acc... columns are read through GetFieldDec. Every write goes through SetField.
' Each of these helpers receives the current cell value together with the column name. The row
' class keeps no state of its own, and every access resolves its column through dt760_029 at the
' time of the call.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' In this class part N19DiCui appears only in this flag-taking, read-only form, so no
        ''' setter for it is declared here.
        ''' </summary>
        Public Overloads ReadOnly Property N19DiCui(ByVal bolNegative As Boolean) As Long
            Get
                ' The row indexer is given the DataColumn object rather than bridator name, which
                ' avoids a name lookup. The name is passed separately only as an argument to
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_029.N19DiCuiColumn), _
                                    Me.dt760_029.N19DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' row.N19 reads the column with the flag fixed at False, so it returns the same result as
        ''' row.N19(False). The assignment row.N19 = 7 calls SetField with the old cell value, 7 and
        ''' the column name.
        ''' </summary>
        Public Overloads Property N19() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N19Column), _
                                    Me.dt760_029.N19Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                ' The first argument is the cell's current content, not the column object.
                ' SetField therefore receives the old value next to the new one, and the column
                ' name is the only argument that names the target.
                SetField(Me(Me.dt760_029.N19Column), value, Me.dt760_029.N19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean parameter is the only difference from the parameterless N19, which is what
        ''' lets Overloads give both the same name. This form returns the same cell and only changes
        ''' the flag passed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property N19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N19Column), _
                                    Me.dt760_029.N19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the N19 pattern exactly, with N20Column used in all three places. The getter,
        ''' setter and flag overload must all name the same column.
        ''' </summary>
        Public Overloads Property N20() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N20Column), _
                                    Me.dt760_029.N20Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                ' The Long value goes to SetField unchanged. Any conversion to the column's
                ' storage type happens inside SetField, not here.
                SetField(Me(Me.dt760_029.N20Column), value, Me.dt760_029.N20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers that need the flag behaviour for N20 must use this overload, because the
        ''' parameterless getter hard-codes False.
        ''' </summary>
        Public Overloads ReadOnly Property N20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N20Column), _
                                    Me.dt760_029.N20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N21 pair repeats the N19/N20 shape. A new column added in this style needs both
        ''' members, each pointing at its own ...Column.
        ''' </summary>
        Public Overloads Property N21() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N21Column), _
                                    Me.dt760_029.N21Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                ' The value is written through the N21Column cell and name. Pasting from a
                ' neighbouring property without changing both references would write to the wrong
                ' field.
                SetField(Me(Me.dt760_029.N21Column), value, Me.dt760_029.N21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only like the other flag overloads: a setter taking bolNegative would have nothing
        ''' to do with the flag, so writes only use the parameterless form.
        ''' </summary>
        Public Overloads ReadOnly Property N21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N21Column), _
                                    Me.dt760_029.N21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In N22_DaRH22, N22_DaRL4 and the other N22 names, underscores and letter groups are part
        ''' of the column names. Each accessor must reference bridator own matching ...Column member,
        ''' because copying a pair and leaving the old column in place would silently read or write
        ''' the wrong field.
        ''' </summary>
        Public Overloads Property N22_DaRH22() As Long
            Get
                ' The getter passes False, so reading N22_DaRH22 without arguments matches
                ' N22_DaRH22(False).
                Return GetFieldlong(Me(Me.dt760_029.N22_DaRH22Column), _
                                    Me.dt760_029.N22_DaRH22Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22_DaRH22Column), value, Me.dt760_029.N22_DaRH22Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22_DaRH22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22_DaRH22Column), _
                                    Me.dt760_029.N22_DaRH22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This name keeps the underscore that N22DaRK17 and N22DaRKSezV lack. Both naming styles
        ''' occur in the same group, so the property name must be copied exactly from its Column
        ''' member.
        ''' </summary>
        Public Overloads Property N22_DaRL4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22_DaRL4Column), _
                                    Me.dt760_029.N22_DaRL4Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                ' Writes into N22_DaRL4Column. The cell lookup and the name passed to SetField
                ' both come from that member, so they stay in step.
                SetField(Me(Me.dt760_029.N22_DaRL4Column), value, Me.dt760_029.N22_DaRL4Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22_DaRL4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22_DaRL4Column), _
                                    Me.dt760_029.N22_DaRL4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N22DaRK17 has no underscore, unlike N22_DaRH22 and N22_DaRL4 above. The typed table
        ''' member is N22DaRK17Column to match.
        ''' </summary>
        Public Overloads Property N22DaRK17() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRK17Column), _
                                    Me.dt760_029.N22DaRK17Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22DaRK17Column), value, Me.dt760_029.N22DaRK17Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22DaRK17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRK17Column), _
                                    Me.dt760_029.N22DaRK17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N22DaRKSezV and N22DaRKSezII below differ only in their last letters, so a swap between
        ''' them would compile and run without error.
        ''' </summary>
        Public Overloads Property N22DaRKSezV() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRKSezVColumn), _
                                    Me.dt760_029.N22DaRKSezVColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22DaRKSezVColumn), value, Me.dt760_029.N22DaRKSezVColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22DaRKSezV(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRKSezVColumn), _
                                    Me.dt760_029.N22DaRKSezVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column read through GetFieldlong like the other DaRK fields. Only the SezII suffix
        ''' separates it from N22DaRKSezV.
        ''' </summary>
        Public Overloads Property N22DaRKSezII() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRKSezIIColumn), _
                                    Me.dt760_029.N22DaRKSezIIColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22DaRKSezIIColumn), value, Me.dt760_029.N22DaRKSezIIColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22DaRKSezII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRKSezIIColumn), _
                                    Me.dt760_029.N22DaRKSezIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of four Decimal columns. Both accessors switch to GetFieldDec and the setter takes
        ''' a Decimal, but the flag handling is otherwise identical to the Long properties.
        ''' </summary>
        Public Overloads Property N22IAccDov() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N22IAccDovColumn), _
                                   Me.dt760_029.N22IAccDovColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                ' Here SetField receives a Decimal rather than a Long. The same call shape serves
                ' both types.
                SetField(Me(Me.dt760_029.N22IAccDovColumn), value, Me.dt760_029.N22IAccDovColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N22IAccDovColumn), _
                                   Me.dt760_029.N22IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N22IAccVer() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N22IAccVerColumn), _
                                   Me.dt760_029.N22IAccVerColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_029.N22IAccVerColumn), value, Me.dt760_029.N22IAccVerColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22IAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N22IAccVerColumn), _
                                   Me.dt760_029.N22IAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The II prefix marks a separate column from N22IAccDov. Each of the I/II and Dov/Ver
        ''' combinations has its own Column member.
        ''' </summary>
        Public Overloads Property N22IIAccDov() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N22IIAccDovColumn), _
                                   Me.dt760_029.N22IIAccDovColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_029.N22IIAccDovColumn), value, Me.dt760_029.N22IIAccDovColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N22IIAccDovColumn), _
                                   Me.dt760_029.N22IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the four Decimal columns. After it the group returns to Long columns and
        ''' GetFieldlong.
        ''' </summary>
        Public Overloads Property N22IIAccVer() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N22IIAccVerColumn), _
                                   Me.dt760_029.N22IIAccVerColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_029.N22IIAccVerColumn), value, Me.dt760_029.N22IIAccVerColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N22IIAccVerColumn), _
                                   Me.dt760_029.N22IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N22DaRS184 and N22DaRS below share a prefix but map to different columns,
        ''' N22DaRS184Column and N22DaRSColumn.
        ''' </summary>
        Public Overloads Property N22DaRS184() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRS184Column), _
                                    Me.dt760_029.N22DaRS184Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22DaRS184Column), value, Me.dt760_029.N22DaRS184Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22DaRS184(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRS184Column), _
                                    Me.dt760_029.N22DaRS184Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain N22DaRS is read and written through N22DaRSColumn only. Nothing here links its
        ''' value to N22DaRS184.
        ''' </summary>
        Public Overloads Property N22DaRS() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRSColumn), _
                                    Me.dt760_029.N22DaRSColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22DaRSColumn), value, Me.dt760_029.N22DaRSColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRSColumn), _
                                    Me.dt760_029.N22DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern: the parameterless getter uses False, and the overload forwards the
        ''' caller's flag to GetFieldlong.
        ''' </summary>
        Public Overloads Property N22DaRF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRFColumn), _
                                    Me.dt760_029.N22DaRFColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22DaRFColumn), value, Me.dt760_029.N22DaRFColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22DaRFColumn), _
                                    Me.dt760_029.N22DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N22Ecc follows the standard pair, and its setter stores a Long through SetField.
        ''' </summary>
        Public Overloads Property N22Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22EccColumn), _
                                    Me.dt760_029.N22EccColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22EccColumn), value, Me.dt760_029.N22EccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22EccColumn), _
                                    Me.dt760_029.N22EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long counterpart in name only to the Decimal N22IAccVer and N22IIAccVer. Reading it goes
        ''' through GetFieldlong, so its value is returned as a whole number.
        ''' </summary>
        Public Overloads Property N22AccVer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22AccVerColumn), _
                                    Me.dt760_029.N22AccVerColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22AccVerColumn), value, Me.dt760_029.N22AccVerColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N22AccVer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22AccVerColumn), _
                                    Me.dt760_029.N22AccVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N22AccCed is the last column in this part and follows the same read/write plus
        ''' read-only-overload shape.
        ''' </summary>
        Public Overloads Property N22AccCed() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22AccCedColumn), _
                                    Me.dt760_029.N22AccCedColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N22AccCedColumn), value, Me.dt760_029.N22AccCedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every flag overload in this class, this reads the same cell as the parameterless
        ''' getter and differs only in the flag value.
        ''' </summary>
        Public Overloads ReadOnly Property N22AccCed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22AccCedColumn), _
                                    Me.dt760_029.N22AccCedColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
