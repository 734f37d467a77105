' Exposes the columns of one dtBIL_006 row as typed properties, with every read and write going
' through helpers inherited from DataRowBase rather than touching the row's storage directly.
' Numeric columns come in pairs: a read-write Long property whose getter calls GetFieldlong with
' False, and a read-only overload taking bolNegative that passes the caller's flag to the same
' helper for the same column. Text columns use GetFieldString and have no overload. Every accessor
' hands its helper two things: the current value, fetched through the DataRow indexer with the
' dtBIL_006 column object, and that column's name. Visual Basic tells the paired properties apart
' only by parameter list, so the Boolean must stay on the read-only member of each pair.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Passes the caller's bolNegative straight to GetFieldlong and returns whatever Long that
        ''' helper produces, so any handling of the flag happens in the helper and not here.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdIIAVI11(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) reads the row's current value through the DataColumn indexer, and the
                ' column name travels alongside it, so both arguments must refer to the same
                ' column or the helper will receive a value and a name that do not belong
                ' together.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI11Column), _
                                       Me.dtBIL_006.RiepCopPerdIIAVI11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calling RiepCopPerdIIIAVI11 with no argument gives the same result as
        ''' RiepCopPerdIIIAVI11(False), because this getter hard-codes False for the flag.
        ''' </summary>
        Public Property RiepCopPerdIIIAVI11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI11Column), _
                                       Me.dtBIL_006.RiepCopPerdIIIAVI11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag, so whatever GetFieldlong does with bolNegative on
                ' reads has no counterpart on the write side; the Long is handed to SetField as
                ' given.
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAVI11Column), Value, Me.dtBIL_006.RiepCopPerdIIIAVI11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload shares bridator name and column with the settable property above.
        ''' Visual Basic picks between them by argument count, so RiepCopPerdIIIAVI11(True) reads
        ''' through this getter while RiepCopPerdIIIAVI11 alone reads or writes through the other.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdIIIAVI11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI11Column), _
                                       Me.dtBIL_006.RiepCopPerdIIIAVI11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreAVI11() As Long
            Get
                ' If GetFieldlong returns a type other than Long, Option Strict Off lets the
                ' conversion compile, and it then happens at run time, where a value that does not
                ' fit fails on read rather than at build time.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI11Column), _
                                       Me.dtBIL_006.RiepAltreAVI11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only the parameterless form is writable; an assignment through
                ' RiepAltreAVI11(True) does not compile because that overload is ReadOnly.
                Me.SetField(Me(Me.dtBIL_006.RiepAltreAVI11Column), Value, Me.dtBIL_006.RiepAltreAVI11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Adds no logic beyond forwarding the flag, so keep its column reference in step with the
        ''' read-write property above or the two forms will read different fields under one name.
        ''' </summary>
        Public ReadOnly Property RiepAltreAVI11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI11Column), _
                                       Me.dtBIL_006.RiepAltreAVI11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIAVI11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI11Column), _
                                       Me.dtBIL_006.RiepAltreIAVI11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the value currently stored as its first argument, the new Long
                ' second and the column name last, and every setter in this row uses that same
                ' argument order.
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIAVI11Column), Value, Me.dtBIL_006.RiepAltreIAVI11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIAVI11(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as the getter above; with bolNegative set to False the two return
                ' the same value.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI11Column), _
                                       Me.dtBIL_006.RiepAltreIAVI11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIIAVI11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI11Column), _
                                       Me.dtBIL_006.RiepAltreIIAVI11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIAVI11Column), Value, Me.dtBIL_006.RiepAltreIIAVI11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIIAVI11(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only companion of RiepAltreIIAVI11, forwarding the caller's flag for the
                ' same column.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI11Column), _
                                       Me.dtBIL_006.RiepAltreIIAVI11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIIIAVI11() As Long
            Get
                ' Closes the AVI11 RiepAltre series, which runs base, I, II and III, with one
                ' column and one accessor pair per variant.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI11Column), _
                                       Me.dtBIL_006.RiepAltreIIIAVI11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIIAVI11Column), Value, Me.dtBIL_006.RiepAltreIIIAVI11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIIIAVI11(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative for RiepAltreIIIAVI11Column exactly as the other overloads
                ' do for their columns.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI11Column), _
                                       Me.dtBIL_006.RiepAltreIIIAVI11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Opens the AVI12 properties, and as a text column it has a single read-write property
        ''' rather than a pair.
        ''' </summary>
        Public Property OrigineAVI12() As String
            Get
                ' GetFieldString takes only the column item and bridator name, with no Boolean
                ' argument. Adding a flag here would not match the string accessor used throughout
                ' this row.
                Return Me.GetFieldString(Me(Me.dtBIL_006.OrigineAVI12Column), _
                                         Me.dtBIL_006.OrigineAVI12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The text setter uses the same SetField helper as the Long setters, so that
                ' helper accepts both String and Long values for Value.
                Me.SetField(Me(Me.dtBIL_006.OrigineAVI12Column), Value, Me.dtBIL_006.OrigineAVI12Column.ColumnName)
            End Set
        End Property

        Public Property PossibAVI12() As String
            Get
                ' Follows the same single-accessor text pattern as OrigineAVI12, reading
                ' PossibAVI12Column through GetFieldString.
                Return Me.GetFieldString(Me(Me.dtBIL_006.PossibAVI12Column), _
                                         Me.dtBIL_006.PossibAVI12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Stores the String through SetField with the usual item, value and name
                ' arguments.
                Me.SetField(Me(Me.dtBIL_006.PossibAVI12Column), Value, Me.dtBIL_006.PossibAVI12Column.ColumnName)
            End Set
        End Property

        Public Property QuotaAVI12() As Long
            Get
                ' QuotaAVI12 returns to the numeric pattern: this getter reads with False, and the
                ' overload below lets the caller choose the flag.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAVI12Column), _
                                       Me.dtBIL_006.QuotaAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.QuotaAVI12Column), Value, Me.dtBIL_006.QuotaAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaAVI12(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only flagged form of QuotaAVI12, sharing its column with the settable
                ' property above.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAVI12Column), _
                                       Me.dtBIL_006.QuotaAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The AVI12 covered-loss amounts run from RiepCopPerdAVI12 through the I, II and III
        ''' variants. Each variant is a separate column with bridator own pair of accessors.
        ''' </summary>
        Public Property RiepCopPerdAVI12() As Long
            Get
                ' Worked case of the pairing: RiepCopPerdAVI12 and RiepCopPerdAVI12(False) both
                ' call GetFieldlong with RiepCopPerdAVI12Column and False, so they return the same
                ' value.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI12Column), _
                                       Me.dtBIL_006.RiepCopPerdAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdAVI12Column), Value, Me.dtBIL_006.RiepCopPerdAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepCopPerdAVI12(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes the caller's flag for the base covered-loss column.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI12Column), _
                                       Me.dtBIL_006.RiepCopPerdAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepCopPerdIAVI12() As Long
            Get
                ' First numbered variant of the AVI12 series, stored in its own
                ' RiepCopPerdIAVI12Column.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI12Column), _
                                       Me.dtBIL_006.RiepCopPerdIAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIAVI12Column), Value, Me.dtBIL_006.RiepCopPerdIAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepCopPerdIAVI12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI12Column), _
                                       Me.dtBIL_006.RiepCopPerdIAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepCopPerdIIAVI12() As Long
            Get
                ' Second variant; its getter reads with False like the others.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI12Column), _
                                       Me.dtBIL_006.RiepCopPerdIIAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIAVI12Column), Value, Me.dtBIL_006.RiepCopPerdIIAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepCopPerdIIAVI12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI12Column), _
                                       Me.dtBIL_006.RiepCopPerdIIAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepCopPerdIIIAVI12() As Long
            Get
                ' Third variant, which ends the RiepCopPerd group for AVI12.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI12Column), _
                                       Me.dtBIL_006.RiepCopPerdIIIAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAVI12Column), Value, Me.dtBIL_006.RiepCopPerdIIIAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepCopPerdIIIAVI12(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only flagged form of the third variant.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI12Column), _
                                       Me.dtBIL_006.RiepCopPerdIIIAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreAVI12() As Long
            Get
                ' RiepAltreAVI12 through RiepAltreIIIAVI12 mirror the AVI11 RiepAltre series
                ' column for column and differ only in the column objects they reference.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI12Column), _
                                       Me.dtBIL_006.RiepAltreAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreAVI12Column), Value, Me.dtBIL_006.RiepAltreAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreAVI12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI12Column), _
                                       Me.dtBIL_006.RiepAltreAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIAVI12() As Long
            Get
                ' Reads RiepAltreIAVI12Column with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI12Column), _
                                       Me.dtBIL_006.RiepAltreIAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIAVI12Column), Value, Me.dtBIL_006.RiepAltreIAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIAVI12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI12Column), _
                                       Me.dtBIL_006.RiepAltreIAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIIAVI12() As Long
            Get
                ' Reads RiepAltreIIAVI12Column with the flag fixed at False; pass the flag through
                ' the overload below to choose it.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI12Column), _
                                       Me.dtBIL_006.RiepAltreIIAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIAVI12Column), Value, Me.dtBIL_006.RiepAltreIIAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIIAVI12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI12Column), _
                                       Me.dtBIL_006.RiepAltreIIAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIIIAVI12() As Long
            Get
                ' Last numeric pair here; its getter and overload both target
                ' RiepAltreIIIAVI12Column.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI12Column), _
                                       Me.dtBIL_006.RiepAltreIIIAVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIIAVI12Column), Value, Me.dtBIL_006.RiepAltreIIIAVI12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIIIAVI12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI12Column), _
                                       Me.dtBIL_006.RiepAltreIIIAVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OrigineAVI13() As String
            Get
                ' Reads OrigineAVI13Column as text the same way OrigineAVI12 does, through
                ' GetFieldString with no flag.
                Return Me.GetFieldString(Me(Me.dtBIL_006.OrigineAVI13Column), _
                                         Me.dtBIL_006.OrigineAVI13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes the String through the shared SetField helper, like the other text
                ' setters in this row.
                Me.SetField(Me(Me.dtBIL_006.OrigineAVI13Column), Value, Me.dtBIL_006.OrigineAVI13Column.ColumnName)
            End Set
        End Property

    End Class

End Class
