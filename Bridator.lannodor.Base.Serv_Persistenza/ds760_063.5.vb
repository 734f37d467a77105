Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

Partial Public Class ds760_063
    Inherits DataSetBase


    Partial Public Class _760_063Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property maps one column to a typed value. Reads use the GetField helper matching
        ''' the column type (Short, String or Long), and writes go through SetField with the column
        ''' name. Changing a property's type here without changing the helper it calls leaves the
        ''' read and the column out of step.
        ''' </summary>
        Public Property NumModACE() As Short
            Get
                ' The row's default indexer supplies the current cell value, and the column name
                ' is passed next to it. The helper therefore gets both the raw object and the name
                ' of the field it came from.
                Return GetFieldShort(Me(Me.dt760_063.NumModACEColumn), Me.dt760_063.NumModACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField takes the current cell, then the new value, then the column name. Every
                ' setter in this class uses that order, so a new property should copy it exactly.
                SetField(Me(Me.dt760_063.NumModACEColumn), Value, Me.dt760_063.NumModACEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String properties such as Tuir84 come as a single read-write property with no
        ''' bolNegative overload. Only the Long amounts in this class come in pairs.
        ''' </summary>
        Public Property Tuir84() As String
            Get
                ' The value is read through GetFieldString, so how an empty or null cell becomes a
                ' String is decided in that helper and not in this getter.
                Return GetFieldString(Me(Me.dt760_063.Tuir84Column), Me.dt760_063.Tuir84Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_063.Tuir84Column), Value, Me.dt760_063.Tuir84Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S84CodFis and S84CodFis_c9 are separate columns with their own getters and setters.
        ''' Writing one never changes the other.
        ''' </summary>
        Public Property S84CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_063.S84CodFisColumn), Me.dt760_063.S84CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_063.S84CodFisColumn), Value, Me.dt760_063.S84CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long amounts are read with GetFieldlong, which takes the bolNegative flag as its third
        ''' argument. The Short and String helpers used elsewhere in this class take only the cell
        ''' and the column name.
        ''' </summary>
        Public Property S84RendAttr() As Long
            Get
                ' The parameterless getter is the same read with the flag fixed to False. Callers
                ' that need the other reading must use the overload that takes bolNegative.
                Return GetFieldlong(Me(Me.dt760_063.S84RendAttrColumn), Me.dt760_063.S84RendAttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the value as given and has no flag, so the bolNegative choice
                ' affects reads only. The same value is stored whichever overload is later used to
                ' read it.
                SetField(Me(Me.dt760_063.S84RendAttrColumn), Value, Me.dt760_063.S84RendAttrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only. Writes go only through the parameterless S84RendAttr, and
        ''' both forms read the same column, so a rename or column change must be applied to both.
        ''' The same pattern repeats for each amount below that has a bolNegative overload.
        ''' </summary>
        Public ReadOnly Property S84RendAttr(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling S84RendAttr(False) makes the same GetFieldlong call as the parameterless
                ' getter, so the two return the same value.
                Return GetFieldlong(Me(Me.dt760_063.S84RendAttrColumn), Me.dt760_063.S84RendAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S84EccPre() As Long
            Get
                ' S84EccPre and S85EccPre are distinct columns that repeat the same pattern. When
                ' one pair is copied to make another, every column reference in the getter, the
                ' setter and the overload has to be changed together.
                Return GetFieldlong(Me(Me.dt760_063.S84EccPreColumn), Me.dt760_063.S84EccPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S84EccPreColumn), Value, Me.dt760_063.S84EccPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S84EccPre(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here is the only way in this class to read S84EccPre with the flag
                ' set. The parameterless form always passes False.
                Return GetFieldlong(Me(Me.dt760_063.S84EccPreColumn), Me.dt760_063.S84EccPreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S84() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S84Column), Me.dt760_063.S84Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like the other Long setters, this writes without any range or sign check. A
                ' negative or very large Long is passed through to SetField unchanged.
                SetField(Me(Me.dt760_063.S84Column), Value, Me.dt760_063.S84Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S84(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload repeats the column twice, once for the indexer and once for its
                ' ColumnName. Both must name the same column, or the value read and the name
                ' reported would disagree.
                Return GetFieldlong(Me(Me.dt760_063.S84Column), Me.dt760_063.S84Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S84DiCuiPN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S84DiCuiPNColumn), Me.dt760_063.S84DiCuiPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S84DiCuiPNColumn), Value, Me.dt760_063.S84DiCuiPNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S84DiCuiPN(ByVal bolNegative As Boolean) As Long
            Get
                ' S84DiCuiPN follows the same pairing: a read-write property that reads with
                ' False, plus this read-only form that takes the flag from the caller.
                Return GetFieldlong(Me(Me.dt760_063.S84DiCuiPNColumn), Me.dt760_063.S84DiCuiPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S84RecACEInn() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S84RecACEInnColumn), Me.dt760_063.S84RecACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S84RecACEInnColumn), Value, Me.dt760_063.S84RecACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S84RecACEInn(ByVal bolNegative As Boolean) As Long
            Get
                ' S84RecACEInn and S85AceInno are separate columns with separate pairs of
                ' properties. Nothing in this class keeps their values related.
                Return GetFieldlong(Me(Me.dt760_063.S84RecACEInnColumn), Me.dt760_063.S84RecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S84CodFis_c9() As String
            Get
                Return GetFieldString(Me(Me.dt760_063.S84CodFis_c9Column), Me.dt760_063.S84CodFis_c9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_063.S84CodFis_c9Column), Value, Me.dt760_063.S84CodFis_c9Column.ColumnName)
            End Set
        End Property

        Public Property Tuir85() As String
            Get
                ' Tuir85 is a plain text column read and written like Tuir84, with no validation
                ' in either direction.
                Return GetFieldString(Me(Me.dt760_063.Tuir85Column), Me.dt760_063.Tuir85Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_063.Tuir85Column), Value, Me.dt760_063.Tuir85Column.ColumnName)
            End Set
        End Property

        Public Property S85MagIresAP() As String
            Get
                ' S85MagIresAP and S85MagIresIA are stored as text, while ProvenienzaBil next to
                ' them is a Short. Their setters apply no check and pass values straight to
                ' SetField.
                Return GetFieldString(Me(Me.dt760_063.S85MagIresAPColumn), Me.dt760_063.S85MagIresAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_063.S85MagIresAPColumn), Value, Me.dt760_063.S85MagIresAPColumn.ColumnName)
            End Set
        End Property

        Public Property S85MagIresIA() As String
            Get
                Return GetFieldString(Me(Me.dt760_063.S85MagIresIAColumn), Me.dt760_063.S85MagIresIAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_063.S85MagIresIAColumn), Value, Me.dt760_063.S85MagIresIAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A caller that wants S85EccPre read with the flag set must call S85EccPre(True). The
        ''' parameterless getter below fixes the flag to False.
        ''' </summary>
        Public Property S85EccPre() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S85EccPreColumn), Me.dt760_063.S85EccPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S85EccPreColumn), Value, Me.dt760_063.S85EccPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S85EccPre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S85EccPreColumn), Me.dt760_063.S85EccPreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S85AceInno() As Long
            Get
                ' S85AceInno pairs with the read-only overload that follows, and both read the
                ' same column.
                Return GetFieldlong(Me(Me.dt760_063.S85AceInnoColumn), Me.dt760_063.S85AceInnoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S85AceInnoColumn), Value, Me.dt760_063.S85AceInnoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S85AceInno(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S85AceInnoColumn), Me.dt760_063.S85AceInnoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter does no range check. A value placed in the column by any path other than this
        ''' setter is returned as is, even if it is not 0 or 2.
        ''' </summary>
        Public Property ProvenienzaBil() As Short
            Get
                ' The read uses GetFieldShort, as NumModACE does. Unlike the setter, the getter
                ' has no MsgBox path, so reading this property never blocks on a dialog.
                Return GetFieldShort(Me(Me.dt760_063.ProvenienzaBilColumn), Me.dt760_063.ProvenienzaBilColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' The allowed list is matched as a substring of "0|2". A Short prints only digits
                ' and an optional minus sign, so only 0 and 2 pass. When extending the list, make
                ' sure no other value's text occurs inside it. Adding 12, for example, would also
                ' let 1 and 2 through.
                If Not "0|2".Contains(Value.ToString()) Then
                    ' A rejected value shows a modal message box and returns without throwing. The
                    ' caller cannot tell that the write failed, and the column keeps bridator previous
                    ' value. Execution waits until the dialog is dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ProvenienzaBil della tabella 760_063", _
                        Value.ToString()))
                    ' Returning here skips SetField, so a value outside the list is never written
                    ' by this setter.
                    Return
                End If


                ' Only 0 and 2 reach this write. For example, Value = -2 prints as "-2", which
                ' does not occur in "0|2", so it stops at the message. Value = 20 prints as "20",
                ' which is also absent, so it is refused too.
                SetField(Me(Me.dt760_063.ProvenienzaBilColumn), Value, Me.dt760_063.ProvenienzaBilColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From S92ImmImmat onward the amounts keep the same pair layout: a read-write property
        ''' that reads with False, followed by a read-only overload that forwards the caller's flag.
        ''' </summary>
        Public Property S92ImmImmat() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S92ImmImmatColumn), Me.dt760_063.S92ImmImmatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S92ImmImmatColumn), Value, Me.dt760_063.S92ImmImmatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S92ImmImmat(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S92ImmImmatColumn), Me.dt760_063.S92ImmImmatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S93_c1FdoAmmort() As Long
            Get
                ' In S93_c1FdoAmmort the underscore is part of both the property name and the
                ' column member name. A rename must change the property, the Column member and the
                ' overload together.
                Return GetFieldlong(Me(Me.dt760_063.S93_c1FdoAmmortColumn), Me.dt760_063.S93_c1FdoAmmortColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S93_c1FdoAmmortColumn), Value, Me.dt760_063.S93_c1FdoAmmortColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S93_c1FdoAmmort(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S93_c1FdoAmmortColumn), Me.dt760_063.S93_c1FdoAmmortColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S93_c2ImmMat() As Long
            Get
                ' S93_c2ImmMat reads and writes its own column only. It shares nothing with
                ' S93_c1FdoAmmort apart from the common helpers.
                Return GetFieldlong(Me(Me.dt760_063.S93_c2ImmMatColumn), Me.dt760_063.S93_c2ImmMatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S93_c2ImmMatColumn), Value, Me.dt760_063.S93_c2ImmMatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S93_c2ImmMat(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S93_c2ImmMatColumn), Me.dt760_063.S93_c2ImmMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S94ImmFin() As Long
            Get
                ' S94ImmFin is read through GetFieldlong with False. The signed reading is
                ' available only through S94ImmFin(True).
                Return GetFieldlong(Me(Me.dt760_063.S94ImmFinColumn), Me.dt760_063.S94ImmFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S94ImmFinColumn), Value, Me.dt760_063.S94ImmFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S94ImmFin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S94ImmFinColumn), Me.dt760_063.S94ImmFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S95Rimanenze() As Long
            Get
                ' S95Rimanenze follows the same pattern. The getter and the overload differ only
                ' in whether the flag is fixed or supplied by the caller.
                Return GetFieldlong(Me(Me.dt760_063.S95RimanenzeColumn), Me.dt760_063.S95RimanenzeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S95RimanenzeColumn), Value, Me.dt760_063.S95RimanenzeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S95Rimanenze(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S95RimanenzeColumn), Me.dt760_063.S95RimanenzeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S96CrClienti() As Long
            Get
                ' S96CrClienti keeps the pair layout, and its overload reads the same
                ' S96CrClientiColumn.
                Return GetFieldlong(Me(Me.dt760_063.S96CrClientiColumn), Me.dt760_063.S96CrClientiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_063.S96CrClientiColumn), Value, Me.dt760_063.S96CrClientiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S96CrClienti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S96CrClientiColumn), Me.dt760_063.S96CrClientiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Within this class, S97AltriCred is the only Long amount without a read-only bolNegative
        ''' overload, so here it can only be read with the flag set to False.
        ''' </summary>
        Public Property S97AltriCred() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S97AltriCredColumn), Me.dt760_063.S97AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField with the column name, in the same way as for every
                ' other amount, so reads and writes of this column stay consistent with the rest
                ' of the row.
                SetField(Me(Me.dt760_063.S97AltriCredColumn), Value, Me.dt760_063.S97AltriCredColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
