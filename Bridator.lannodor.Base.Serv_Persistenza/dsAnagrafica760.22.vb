' Typed accessors for one row of the 760_088 table in the dsAnagrafica760 data set, added to the
' row class through a partial declaration. Each property indexes the row with a column object
' taken from the dt760_088 table reference. It hands the raw cell value and the column name to the
' DataRowBase helpers GetFieldString, GetFieldShort or SetField. Conversion, null handling and the
' actual write therefore happen in the base class, not here. ProvConv is the only setter that
' checks its input; every other setter passes the value through unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' ChkLst_Altro07Cod opens the first of four groups, numbered 07 to 10. Each group has the
        ''' same four string columns: Cod, Dex, Yes and No. The getter returns whatever
        ''' GetFieldString produces for the cell, so what a DBNull cell becomes is decided by the
        ''' base class.
        ''' </summary>
        Public Property ChkLst_Altro07Cod() As String
            Get
                ' The row is indexed with the DataColumn object rather than its name, and the name
                ' is passed separately as an argument to the helper. Renaming a column therefore
                ' needs no change here, but dt760_088 must already point at the table, or every
                ' accessor fails with a null reference.
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro07CodColumn), Me.dt760_088.ChkLst_Altro07CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives three things: the cell's value before the assignment, the new
                ' value and the column name. Any comparison with the old value, or any change
                ' tracking, is done inside SetField.
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro07CodColumn), Value, Me.dt760_088.ChkLst_Altro07CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro07Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro07DexColumn), Me.dt760_088.ChkLst_Altro07DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro07DexColumn), Value, Me.dt760_088.ChkLst_Altro07DexColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Yes and No are two independent string columns, not one flag. No setter in this class
        ''' keeps them mutually exclusive. A caller that marks one must clear the other itself
        ''' wherever both being filled is not wanted.
        ''' </summary>
        Public Property ChkLst_Altro07Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro07YesColumn), Me.dt760_088.ChkLst_Altro07YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro07YesColumn), Value, Me.dt760_088.ChkLst_Altro07YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro07No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro07NoColumn), Me.dt760_088.ChkLst_Altro07NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro07NoColumn), Value, Me.dt760_088.ChkLst_Altro07NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Group 08 repeats the group 07 layout exactly, with only the column objects changed. An
        ''' edit to one group's accessors usually has to be copied to the other groups to keep them
        ''' consistent.
        ''' </summary>
        Public Property ChkLst_Altro08Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro08CodColumn), Me.dt760_088.ChkLst_Altro08CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro08CodColumn), Value, Me.dt760_088.ChkLst_Altro08CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro08Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro08DexColumn), Me.dt760_088.ChkLst_Altro08DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro08DexColumn), Value, Me.dt760_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro08Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro08YesColumn), Me.dt760_088.ChkLst_Altro08YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro08YesColumn), Value, Me.dt760_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro08No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro08NoColumn), Me.dt760_088.ChkLst_Altro08NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro08NoColumn), Value, Me.dt760_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Group 09 has the same four accessors, with no validation on Yes or No.
        ''' </summary>
        Public Property ChkLst_Altro09Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro09CodColumn), Me.dt760_088.ChkLst_Altro09CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro09CodColumn), Value, Me.dt760_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro09Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro09DexColumn), Me.dt760_088.ChkLst_Altro09DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro09DexColumn), Value, Me.dt760_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro09Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro09YesColumn), Me.dt760_088.ChkLst_Altro09YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro09YesColumn), Value, Me.dt760_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro09No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro09NoColumn), Me.dt760_088.ChkLst_Altro09NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro09NoColumn), Value, Me.dt760_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Group 10 is the last checklist group in this part of the row class, with the same Cod,
        ''' Dex, Yes and No accessors.
        ''' </summary>
        Public Property ChkLst_Altro10Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro10CodColumn), Me.dt760_088.ChkLst_Altro10CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro10CodColumn), Value, Me.dt760_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro10Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro10DexColumn), Me.dt760_088.ChkLst_Altro10DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro10DexColumn), Value, Me.dt760_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro10Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro10YesColumn), Me.dt760_088.ChkLst_Altro10YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro10YesColumn), Value, Me.dt760_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro10No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro10NoColumn), Me.dt760_088.ChkLst_Altro10NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro10NoColumn), Value, Me.dt760_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ProvConv is the only Short property here. Reads go through GetFieldShort, so turning the
        ''' stored cell into a Short, including the empty case, happens in the base class.
        ''' </summary>
        Public Property ProvConv() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.ProvConvColumn), Me.dt760_088.ProvConvColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short is turned into text and searched for inside the literal "0|1", so only
                ' 0 and 1 pass. For 1, "1" is found and the assignment continues. For 2, "2" is
                ' not found. For -1 or 10, "-1" and "10" are also absent, and a Short's text can
                ' never contain the pipe. Adding another allowed value means extending this
                ' literal.
                If ("0|1".Contains(Value.ToString)) = False Then
                    ' The rejection reaches the user as a message box, not as an exception. The
                    ' calling code carries on normally and cannot tell from the setter that its
                    ' value was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ProvConv della tabella 760_088", Value.ToString))
                    ' Returning here skips SetField, so the column keeps bridator previous value
                    ' and the row is not modified by the rejected assignment.
                    Return
                End If
                ' This line runs only after the check above has accepted 0 or 1, so the column can
                ' hold no other value written through this property.
                Me.SetField(Me(Me.dt760_088.ProvConvColumn), Value, Me.dt760_088.ProvConvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Change dates and times are kept as separate string columns for each area (Conv, Omn,
        ''' Perd, TraIva and the F24 pair). Each setter writes only bridator own column, so callers
        ''' that record a change must set both the date and the time. Setting one leaves the
        ''' other at bridator earlier value.
        ''' </summary>
        Public Property DatVarConv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarConvColumn), Me.dt760_088.DatVarConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.DatVarConvColumn), Value, Me.dt760_088.DatVarConvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' OraVarConv is the time half of the Conv pair. It is an ordinary string column, so its
        ''' format is not checked here.
        ''' </summary>
        Public Property OraVarConv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarConvColumn), Me.dt760_088.OraVarConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.OraVarConvColumn), Value, Me.dt760_088.OraVarConvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Omn date has the same shape as the Conv date: a free string with no format check,
        ''' written independently of its time column.
        ''' </summary>
        Public Property DatVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarOmnColumn), Me.dt760_088.DatVarOmnColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.DatVarOmnColumn), Value, Me.dt760_088.DatVarOmnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Omn time is written on its own, like every other time column in this class.
        ''' </summary>
        Public Property OraVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarOmnColumn), Me.dt760_088.OraVarOmnColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.OraVarOmnColumn), Value, Me.dt760_088.OraVarOmnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Perd date and time pair works the same way as the Conv and Omn pairs.
        ''' </summary>
        Public Property DatVarPerd() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarPerdColumn), Me.dt760_088.DatVarPerdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.DatVarPerdColumn), Value, Me.dt760_088.DatVarPerdColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarPerd() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarPerdColumn), Me.dt760_088.OraVarPerdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.OraVarPerdColumn), Value, Me.dt760_088.OraVarPerdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NoTrasfDaF24 is a plain string column. Unlike ProvConv, its setter accepts any value, so
        ''' any limit on its content has to be enforced by the caller.
        ''' </summary>
        Public Property NoTrasfDaF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.NoTrasfDaF24Column), Me.dt760_088.NoTrasfDaF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.NoTrasfDaF24Column), Value, Me.dt760_088.NoTrasfDaF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Var_DataF24 and Var_OraF24 use a different naming pattern from the DatVar and OraVar
        ''' pairs. A search for the DatVar prefix will miss them when every change-date column has
        ''' to be updated.
        ''' </summary>
        Public Property Var_DataF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_DataF24Column), Me.dt760_088.Var_DataF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.Var_DataF24Column), Value, Me.dt760_088.Var_DataF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The F24 time, like the F24 date, is written only by its own setter.
        ''' </summary>
        Public Property Var_OraF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_OraF24Column), Me.dt760_088.Var_OraF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.Var_OraF24Column), Value, Me.dt760_088.Var_OraF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TraIva is the last date and time pair in this class, following the same unchecked string
        ''' pattern as the others.
        ''' </summary>
        Public Property DatVarTraIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarTraIvaColumn), Me.dt760_088.DatVarTraIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.DatVarTraIvaColumn), Value, Me.dt760_088.DatVarTraIvaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The TraIva time uses the same GetFieldString and SetField route as every other string
        ''' property in this row.
        ''' </summary>
        Public Property OraVarTraIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarTraIvaColumn), Me.dt760_088.OraVarTraIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.OraVarTraIvaColumn), Value, Me.dt760_088.OraVarTraIvaColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
