' Exposes seventeen Long amounts of a row as typed properties on _760_032Row, a row class nested
' in the ds760_Obbligatori dataset. Each amount has two forms: a read-write property and a
' read-only overload of the same name that takes a Boolean flag. Every getter passes GetFieldlong
' three things: the row's cell for a column of dt760_032, that column's name and a flag. Every
' setter passes SetField the cell, the new value and the column name. The properties keep no state
' of their own; they share only the row they are called on and the column objects reached through
' dt760_032. The amounts fall into groups by prefix: Q5S has two, and Q6AS, Q6BS_Att_S and
' Q6BS_Cre_S each have the same five suffixes in the same order.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
Inherits DataSetBase


    Partial Public Class _760_032Row
        Inherits DataRowBase

#Region " Columns "
        ''' <summary>
        ''' Q5S_Ecc and the flagged Q5S_Ecc share one name, and VB picks between them by argument
        ''' list. For example, row.Q5S_Ecc binds to this read-write property, while
        ''' row.Q5S_Ecc(True) binds to the read-only overload further down. Q5S has only Ecc and
        ''' CredTra, unlike the Q6 groups, which have five amounts each.
        ''' </summary>
        Public Overloads Property Q5S_Ecc() As Long
            Get
                ' The name is read from the same column object that indexes the cell, so the two
                ' arguments always describe one column. The fixed False means this getter passes
                ' exactly the arguments that Q5S_Ecc(False) passes.
                Return GetFieldlong(Me(dt760_032.Q5S_EccColumn), _
                                    dt760_032.Q5S_EccColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long when it reaches SetField, so any conversion happens at
                ' the caller's assignment. Under Option Strict Off, a Decimal 2.5 becomes 2 and
                ' 3.5 becomes 4 by banker's rounding. A Double such as 1E19 lies outside Long
                ' range and raises an OverflowException before SetField runs.
                SetField(Me(dt760_032.Q5S_EccColumn), _
                         Value, _
                         dt760_032.Q5S_EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag goes to GetFieldlong unchanged and the overload adds no logic of bridator own. For a
        ''' given flag, bridator result is whatever GetFieldlong returns for this column.
        ''' </summary>
        Public Overloads ReadOnly Property Q5S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q5S_EccColumn), _
                                    dt760_032.Q5S_EccColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every accessor here dereferences dt760_032 on each call. If it is Nothing, any get or
        ''' set, with or without the flag, throws a NullReferenceException before GetFieldlong or
        ''' SetField is reached.
        ''' </summary>
        Public Overloads Property Q5S_CredTra() As Long
            Get
                ' Me(...) is evaluated anew on each get, so the property keeps no copy between
                ' calls. Two row objects read through the same column object still give
                ' independent values.
                Return GetFieldlong(Me(dt760_032.Q5S_CredTraColumn), _
                                    dt760_032.Q5S_CredTraColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is an indexed access on the row, not a variable. If SetField
                ' declares that parameter ByRef, VB copies whatever SetField leaves in it back
                ' through the row's indexer once the call returns.
                SetField(Me(dt760_032.Q5S_CredTraColumn), _
                         Value, _
                         dt760_032.Q5S_CredTraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Option Strict Off lets a caller pass a number where the Boolean flag is expected.
        ''' Q5S_CredTra(1) compiles and passes True, because any nonzero number converts to True;
        ''' Q5S_CredTra(0) passes False.
        ''' </summary>
        Public Overloads ReadOnly Property Q5S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q5S_CredTraColumn), _
                                    dt760_032.Q5S_CredTraColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q6AS_Deb opens the Q6AS group. Its five amounts, Deb, Rimb, Comp, Ecc and CredTra, use
        ''' the same suffixes in the same order that Q6BS_Att_S and Q6BS_Cre_S repeat below.
        ''' </summary>
        Public Overloads Property Q6AS_Deb() As Long
            Get
                ' The getter adds no default of its own. Whatever comes back for an empty or null
                ' cell is decided entirely by GetFieldlong and the False flag.
                Return GetFieldlong(Me(dt760_032.Q6AS_DebColumn), _
                                    dt760_032.Q6AS_DebColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6AS_DebColumn), _
                         Value, _
                         dt760_032.Q6AS_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is ReadOnly, so no assignment form takes the flag. Writes to the Q6AS_Deb
        ''' column go only through the parameterless property above.
        ''' </summary>
        Public Overloads ReadOnly Property Q6AS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_DebColumn), _
                                    dt760_032.Q6AS_DebColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every amount here, Q6AS_Rimb is a Long, so it holds whole numbers from about minus
        ''' to plus 9.2 times ten to the eighteenth. A fractional amount is rounded on its way in,
        ''' as described for Q5S_Ecc.
        ''' </summary>
        Public Overloads Property Q6AS_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_RimbColumn), _
                                    dt760_032.Q6AS_RimbColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6AS_RimbColumn), _
                         Value, _
                         dt760_032.Q6AS_RimbColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6AS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_RimbColumn), _
                                    dt760_032.Q6AS_RimbColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        Public Overloads Property Q6AS_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_CompColumn), _
                                    dt760_032.Q6AS_CompColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6AS_CompColumn), _
                         Value, _
                         dt760_032.Q6AS_CompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_CompColumn), _
                                    dt760_032.Q6AS_CompColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q6AS_Ecc and Q5S_Ecc share a suffix but use different columns. The prefix, not the
        ''' suffix, decides which cell of the row is read or written.
        ''' </summary>
        Public Overloads Property Q6AS_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_EccColumn), _
                                    dt760_032.Q6AS_EccColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6AS_EccColumn), _
                         Value, _
                         dt760_032.Q6AS_EccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6AS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_EccColumn), _
                                    dt760_032.Q6AS_EccColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q6AS_CredTra closes the Q6AS group. The next property starts Q6BS_Att_S with the same
        ''' five suffixes.
        ''' </summary>
        Public Overloads Property Q6AS_CredTra() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_CredTraColumn), _
                                    dt760_032.Q6AS_CredTraColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6AS_CredTraColumn), _
                         Value, _
                         dt760_032.Q6AS_CredTraColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6AS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6AS_CredTraColumn), _
                                    dt760_032.Q6AS_CredTraColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount names bridator column three times: in the getter, in the setter and in the
        ''' read-only overload. All three must name the same column. A block copied from the
        ''' matching Cre_S amount and left pointing at that column would compile, and would then
        ''' read or write the wrong amount without any error.
        ''' </summary>
        Public Overloads Property Q6BS_Att_S_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_DebColumn), _
                                    dt760_032.Q6BS_Att_S_DebColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Att_S_DebColumn), _
                         Value, _
                         dt760_032.Q6BS_Att_S_DebColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Att_S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_DebColumn), _
                                    dt760_032.Q6BS_Att_S_DebColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q6BS_Att_S_Rimb and Q6BS_Cre_S_Rimb further down are separate columns of the same row.
        ''' Setting one leaves the other as it was, as far as these properties are concerned.
        ''' </summary>
        Public Overloads Property Q6BS_Att_S_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_RimbColumn), _
                                    dt760_032.Q6BS_Att_S_RimbColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Att_S_RimbColumn), _
                         Value, _
                         dt760_032.Q6BS_Att_S_RimbColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Att_S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_RimbColumn), _
                                    dt760_032.Q6BS_Att_S_RimbColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        Public Overloads Property Q6BS_Att_S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_CompColumn), _
                                    dt760_032.Q6BS_Att_S_CompColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Att_S_CompColumn), _
                         Value, _
                         dt760_032.Q6BS_Att_S_CompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Att_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_CompColumn), _
                                    dt760_032.Q6BS_Att_S_CompColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        Public Overloads Property Q6BS_Att_S_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_EccColumn), _
                                    dt760_032.Q6BS_Att_S_EccColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Att_S_EccColumn), _
                         Value, _
                         dt760_032.Q6BS_Att_S_EccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Att_S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_EccColumn), _
                                    dt760_032.Q6BS_Att_S_EccColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q6BS_Att_S_CredTra is the last Att_S amount. The Cre_S half of Q6BS that follows mirrors
        ''' it suffix for suffix.
        ''' </summary>
        Public Overloads Property Q6BS_Att_S_CredTra() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_CredTraColumn), _
                                    dt760_032.Q6BS_Att_S_CredTraColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Att_S_CredTraColumn), _
                         Value, _
                         dt760_032.Q6BS_Att_S_CredTraColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Att_S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Att_S_CredTraColumn), _
                                    dt760_032.Q6BS_Att_S_CredTraColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q6BS_Cre_S_Deb starts the Cre_S half of Q6BS. Together with the Att_S half it makes ten
        ''' Q6BS amounts, each on its own column of dt760_032.
        ''' </summary>
        Public Overloads Property Q6BS_Cre_S_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_DebColumn), _
                                    dt760_032.Q6BS_Cre_S_DebColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_DebColumn), _
                         Value, _
                         dt760_032.Q6BS_Cre_S_DebColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Cre_S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_DebColumn), _
                                    dt760_032.Q6BS_Cre_S_DebColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        Public Overloads Property Q6BS_Cre_S_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_RimbColumn), _
                                    dt760_032.Q6BS_Cre_S_RimbColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_RimbColumn), _
                         Value, _
                         dt760_032.Q6BS_Cre_S_RimbColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Cre_S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_RimbColumn), _
                                    dt760_032.Q6BS_Cre_S_RimbColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        Public Overloads Property Q6BS_Cre_S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_CompColumn), _
                                    dt760_032.Q6BS_Cre_S_CompColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_CompColumn), _
                         Value, _
                         dt760_032.Q6BS_Cre_S_CompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Cre_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_CompColumn), _
                                    dt760_032.Q6BS_Cre_S_CompColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        Public Overloads Property Q6BS_Cre_S_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_EccColumn), _
                                    dt760_032.Q6BS_Cre_S_EccColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_EccColumn), _
                         Value, _
                         dt760_032.Q6BS_Cre_S_EccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q6BS_Cre_S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_EccColumn), _
                                    dt760_032.Q6BS_Cre_S_EccColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q6BS_Cre_S_CredTra is the last of the seventeen amounts. Adding another amount means
        ''' adding both forms, the read-write property and the flagged read-only overload, each tied
        ''' to a matching column of dt760_032.
        ''' </summary>
        Public Overloads Property Q6BS_Cre_S_CredTra() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_CredTraColumn), _
                                    dt760_032.Q6BS_Cre_S_CredTraColumn.ColumnName, _
                                    False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_CredTraColumn), _
                         Value, _
                         dt760_032.Q6BS_Cre_S_CredTraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged forms cannot be assigned to. For example, row.Q6BS_Cre_S_CredTra(True) = 5
        ''' is a compile error because the property is ReadOnly, and the value must be set through
        ''' row.Q6BS_Cre_S_CredTra = 5.
        ''' </summary>
        Public Overloads ReadOnly Property Q6BS_Cre_S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Cre_S_CredTraColumn), _
                                    dt760_032.Q6BS_Cre_S_CredTraColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
