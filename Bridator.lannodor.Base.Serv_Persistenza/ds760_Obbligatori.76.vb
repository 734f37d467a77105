' Exposes the columns of the dt760_032 table as typed Int64 properties on the nested _760_032Row.
' Each getter reads the cell through MyBase.Item, using the column object from dt760_032. It
' passes that cell, the same column's name and a Boolean flag to the inherited GetFieldlong. Each
' setter passes the current cell, the new value and the name to the inherited SetField. Most
' columns have two overloads: a parameterless read-write property that fixes the flag at False,
' and a read-only one with an optional bolNegative. The properties keep no state of their own, and
' Option Strict Off lets implicit narrowing and late-bound calls compile here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase



        '''<summary>
        ''' Proprieta_Q100S_Comp
        '''</summary>


        Public Overloads ReadOnly Property Q100S_Comp(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' Omitting bolNegative passes False, the same value the parameterless getters
                ' hard-code.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q100S_CompColumn), dt760_032.Q100S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''<summary>
        ''' Proprieta_Q100S_Ecc
        '''</summary>


        Public Overloads Property Q100S_Ecc() As Int64
            Get
                ' Called with no argument, Q100S_Ecc binds to this parameterless property. VB
                ' overload resolution prefers a candidate that needs no optional parameter filled
                ' by default, so the plain name reads with False and can also be assigned.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q100S_EccColumn), dt760_032.Q100S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' The column object and bridator ColumnName come from the same dt760_032 entry, so
                ' SetField always gets a value and a name that refer to one field. The Int64 is
                ' handed over unchanged at this level.
                Me.SetField(MyBase.Item(Me.dt760_032.Q100S_EccColumn), Value, dt760_032.Q100S_EccColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q100S_Ecc
        '''</summary>


        Public Overloads ReadOnly Property Q100S_Ecc(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' Any explicit argument, even False, selects this read-only overload. An
                ' assignment such as Q100S_Ecc(True) = x therefore fails to compile, and writes
                ' must use the parameterless form.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q100S_EccColumn), dt760_032.Q100S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q100S_CredTra
        '''</summary>


        Public Overloads Property Q100S_CredTra() As Int64
            Get
                ' The same pattern holds for each column below: the parameterless property is the
                ' only writable one, and bridator getter always asks for the unsigned reading.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q100S_CredTraColumn), dt760_032.Q100S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' The setter does no conversion or range check of its own. For row.Q100S_CredTra =
                ' 5, SetField receives the cell's current content, 5 as Int64, and the column
                ' name, in that order.
                Me.SetField(MyBase.Item(Me.dt760_032.Q100S_CredTraColumn), Value, dt760_032.Q100S_CredTraColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q100S_CredTra
        '''</summary>


        Public Overloads ReadOnly Property Q100S_CredTra(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' bolNegative is forwarded without inspection, so its meaning is settled entirely
                ' by GetFieldlong.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q100S_CredTraColumn), dt760_032.Q100S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q97S_Deb
        '''</summary>


        Public Overloads Property Q97S_Deb() As Int64
            Get
                ' When this block is copied for a new column, every column reference in an
                ' accessor must name the same column. Otherwise the value read and the name passed
                ' alongside it will describe different fields.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_DebColumn), dt760_032.Q97S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' As in the getter, both the cell and the name come from Q97S_DebColumn, which
                ' keeps SetField's two column arguments in step.
                Me.SetField(MyBase.Item(Me.dt760_032.Q97S_DebColumn), Value, dt760_032.Q97S_DebColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q97S_Deb
        '''</summary>


        Public Overloads ReadOnly Property Q97S_Deb(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' Me.dt760_032 here and the unqualified dt760_032 in the same call resolve to the
                ' same member. The qualifier changes nothing about which column is used.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_DebColumn), dt760_032.Q97S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q97S_Rimb
        '''</summary>


        Public Overloads Property Q97S_Rimb() As Int64
            Get
                ' MyBase.Item is evaluated before GetFieldlong is entered, and nothing in this
                ' accessor catches exceptions. Whatever the lookup or the conversion throws
                ' reaches the caller of the property unchanged.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_RimbColumn), dt760_032.Q97S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' Value is already an Int64 on arrival, so any narrowing or rounding from a wider
                ' caller type has happened at the call site, not in this accessor.
                Me.SetField(MyBase.Item(Me.dt760_032.Q97S_RimbColumn), Value, dt760_032.Q97S_RimbColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q97S_Rimb
        '''</summary>


        Public Overloads ReadOnly Property Q97S_Rimb(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' For one row, row.Q97S_Rimb calls GetFieldlong(cell, name, False) and
                ' row.Q97S_Rimb(True) calls GetFieldlong(cell, name, True). The cell and name are
                ' identical; only the flag differs.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_RimbColumn), dt760_032.Q97S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q97S_Comp
        '''</summary>


        Public Overloads Property Q97S_Comp() As Int64
            Get
                ' The getter reads the field at the moment of the call. Two reads around a write
                ' through Q97S_Comp can therefore return different numbers.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_CompColumn), dt760_032.Q97S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' The write goes straight to this row's Q97S_CompColumn cell. No other column of
                ' the row is touched.
                Me.SetField(MyBase.Item(Me.dt760_032.Q97S_CompColumn), Value, dt760_032.Q97S_CompColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q97S_Comp
        '''</summary>


        Public Overloads ReadOnly Property Q97S_Comp(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' Omitting the argument here is impossible in practice: a bare Q97S_Comp binds to
                ' the parameterless overload above. This form is reached only when a flag is
                ' supplied.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_CompColumn), dt760_032.Q97S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q97S_Ecc
        '''</summary>


        Public Overloads Property Q97S_Ecc() As Int64
            Get
                ' The hard-coded False makes this getter identical in result to the overload below
                ' called with bolNegative = False.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_EccColumn), dt760_032.Q97S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' The order of SetField's arguments is cell, value, name. Swapping value and cell
                ' would still compile under Option Strict Off, because both can pass as Object.
                Me.SetField(MyBase.Item(Me.dt760_032.Q97S_EccColumn), Value, dt760_032.Q97S_EccColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q97S_Ecc
        '''</summary>


        Public Overloads ReadOnly Property Q97S_Ecc(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' Because this overload is ReadOnly, code that needs the flag and also needs to
                ' write must use two separate members: this one to read, the parameterless one to
                ' write.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_EccColumn), dt760_032.Q97S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q97S_CredTra
        '''</summary>


        Public Overloads Property Q97S_CredTra() As Int64
            Get
                ' The column object is looked up on dt760_032 each time the property runs; the row
                ' caches nothing between calls.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_CredTraColumn), dt760_032.Q97S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' A write here has no effect on the Q97S_CredTra reading through the overload
                ' below other than through the stored cell both share.
                Me.SetField(MyBase.Item(Me.dt760_032.Q97S_CredTraColumn), Value, dt760_032.Q97S_CredTraColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q97S_CredTra
        '''</summary>


        Public Overloads ReadOnly Property Q97S_CredTra(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' Both Q97S_CredTra overloads read the same cell, so they agree whenever the flag
                ' is False.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q97S_CredTraColumn), dt760_032.Q97S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q105S_Deb
        '''</summary>


        Public Overloads Property Q105S_Deb() As Int64
            Get
                ' The Q105S group repeats the Deb, Rimb, Comp, Ecc and CredTra columns of the Q97S
                ' group. Each pair of overloads targets only its own Q105S column.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_DebColumn), dt760_032.Q105S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' Editing one property of the group never changes the others, since each setter
                ' names a distinct column of dt760_032.
                Me.SetField(MyBase.Item(Me.dt760_032.Q105S_DebColumn), Value, dt760_032.Q105S_DebColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q105S_Deb
        '''</summary>


        Public Overloads ReadOnly Property Q105S_Deb(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' The flag-carrying read does not affect the stored cell; only the parameterless
                ' setter writes.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_DebColumn), dt760_032.Q105S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q105S_Rimb
        '''</summary>


        Public Overloads Property Q105S_Rimb() As Int64
            Get
                ' GetFieldlong receives the cell content as returned by MyBase.Item, with no cast
                ' applied in between.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_RimbColumn), dt760_032.Q105S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' Assigning the current value back still routes through SetField. Any bookkeeping
                ' SetField performs is not skipped for an unchanged number.
                Me.SetField(MyBase.Item(Me.dt760_032.Q105S_RimbColumn), Value, dt760_032.Q105S_RimbColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q105S_Rimb
        '''</summary>


        Public Overloads ReadOnly Property Q105S_Rimb(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' The example pattern holds here: Q105S_Rimb(False) and plain Q105S_Rimb produce
                ' the same call to GetFieldlong.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_RimbColumn), dt760_032.Q105S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q105S_Comp
        '''</summary>


        Public Overloads Property Q105S_Comp() As Int64
            Get
                ' The column reference appears twice in this getter, once for the cell and once
                ' for the name, and both must stay identical.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_CompColumn), dt760_032.Q105S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' The name argument lets SetField identify the field by text, while the cell
                ' argument gives it the current content.
                Me.SetField(MyBase.Item(Me.dt760_032.Q105S_CompColumn), Value, dt760_032.Q105S_CompColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q105S_Comp
        '''</summary>


        Public Overloads ReadOnly Property Q105S_Comp(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' This read-only overload exists beside the read-write one, so callers can choose
                ' the flag without losing write access through the other form.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_CompColumn), dt760_032.Q105S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q105S_Ecc
        '''</summary>


        Public Overloads Property Q105S_Ecc() As Int64
            Get
                ' The getter and setter of Q105S_Ecc both target Q105S_EccColumn, keeping a round
                ' trip of read, change and write on one field.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_EccColumn), dt760_032.Q105S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' Value is passed unchanged, so row.Q105S_Ecc = row.Q105S_Ecc + 1 hands SetField
                ' exactly the Int64 that the getter returned, plus one.
                Me.SetField(MyBase.Item(Me.dt760_032.Q105S_EccColumn), Value, dt760_032.Q105S_EccColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q105S_Ecc
        '''</summary>


        Public Overloads ReadOnly Property Q105S_Ecc(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' As with every overload of this shape, the flag goes to GetFieldlong untouched.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_EccColumn), dt760_032.Q105S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q105S_CredTra
        '''</summary>


        Public Overloads Property Q105S_CredTra() As Int64
            Get
                ' Reading Q105S_CredTra never writes to the row, so it can be called repeatedly
                ' without side effects in this accessor.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_CredTraColumn), dt760_032.Q105S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' Each Q105S_CredTra write replaces the whole Int64 in its cell; there is no
                ' partial or accumulated update here.
                Me.SetField(MyBase.Item(Me.dt760_032.Q105S_CredTraColumn), Value, dt760_032.Q105S_CredTraColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q105S_CredTra
        '''</summary>


        Public Overloads ReadOnly Property Q105S_CredTra(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' Supplying bolNegative is the only way to reach this getter, because a bare name
                ' binds to the writable overload.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q105S_CredTraColumn), dt760_032.Q105S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q106S_Deb
        '''</summary>


        Public Overloads Property Q106S_Deb() As Int64
            Get
                ' The Q106S group has Deb, Rimb and Ecc properties. Each one maps to the matching
                ' Q106S column of dt760_032.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q106S_DebColumn), dt760_032.Q106S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' The SetField call mirrors the getter's lookup on Q106S_DebColumn, so read and
                ' write address one field.
                Me.SetField(MyBase.Item(Me.dt760_032.Q106S_DebColumn), Value, dt760_032.Q106S_DebColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q106S_Deb
        '''</summary>


        Public Overloads ReadOnly Property Q106S_Deb(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' The result is whatever GetFieldlong returns for this cell and flag; the property
                ' adds no arithmetic.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q106S_DebColumn), dt760_032.Q106S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q106S_Rimb
        '''</summary>


        Public Overloads Property Q106S_Rimb() As Int64
            Get
                ' The fixed False gives code that only needs the default reading a short form with
                ' no argument.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q106S_RimbColumn), dt760_032.Q106S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' Writes to Q106S_Rimb go through the same SetField path as every other column, so
                ' changes to SetField apply here too.
                Me.SetField(MyBase.Item(Me.dt760_032.Q106S_RimbColumn), Value, dt760_032.Q106S_RimbColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q106S_Rimb
        '''</summary>


        Public Overloads ReadOnly Property Q106S_Rimb(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' This overload reads only; changing the stored value requires the parameterless
                ' Q106S_Rimb.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q106S_RimbColumn), dt760_032.Q106S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q106S_Ecc
        '''</summary>


        Public Overloads Property Q106S_Ecc() As Int64
            Get
                ' A read of Q106S_Ecc depends only on this row and this column; other rows of
                ' dt760_032 are not consulted.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q106S_EccColumn), dt760_032.Q106S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' The setter's cell argument is read from the row before SetField runs, so
                ' SetField sees the value as it was before the write.
                Me.SetField(MyBase.Item(Me.dt760_032.Q106S_EccColumn), Value, dt760_032.Q106S_EccColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q106S_Ecc
        '''</summary>


        Public Overloads ReadOnly Property Q106S_Ecc(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' The flag is forwarded as given, just as in the other read-only overloads.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q106S_EccColumn), dt760_032.Q106S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q15S_Deb
        '''</summary>


        Public Overloads Property Q15S_Deb() As Int64
            Get
                ' The Q15S group follows the same layout: the column object supplies the cell and
                ' the name for each call.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q15S_DebColumn), dt760_032.Q15S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' SetField receives the Q15S_DebColumn cell and name, together with the new Int64.
                Me.SetField(MyBase.Item(Me.dt760_032.Q15S_DebColumn), Value, dt760_032.Q15S_DebColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q15S_Deb
        '''</summary>


        Public Overloads ReadOnly Property Q15S_Deb(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' Q15S_Deb(True) and Q15S_Deb(False) differ only in the third argument passed to
                ' GetFieldlong.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q15S_DebColumn), dt760_032.Q15S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q15S_Rimb
        '''</summary>


        Public Overloads Property Q15S_Rimb() As Int64
            Get
                ' This getter fixes the flag at False, just like the other parameterless reads.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q15S_RimbColumn), dt760_032.Q15S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' This write affects only the Q15S_RimbColumn cell of this row.
                Me.SetField(MyBase.Item(Me.dt760_032.Q15S_RimbColumn), Value, dt760_032.Q15S_RimbColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        ''' Proprieta_Q15S_Rimb
        '''</summary>


        Public Overloads ReadOnly Property Q15S_Rimb(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' This is the read-only, flag-taking counterpart of Q15S_Rimb; it cannot be
                ' assigned.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q15S_RimbColumn), dt760_032.Q15S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Proprieta_Q15S_Ecc
        '''</summary>


        Public Overloads Property Q15S_Ecc() As Int64
            Get
                ' Q15S_Ecc reads with the flag fixed at False.
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_032.Q15S_EccColumn), dt760_032.Q15S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                ' The setter passes the current cell, the value and the column name to SetField in
                ' the same order as every setter above.
                Me.SetField(MyBase.Item(Me.dt760_032.Q15S_EccColumn), Value, dt760_032.Q15S_EccColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
