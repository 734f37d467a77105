Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.CommonFunctions.It

Partial Public Class ds760_021
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_021Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Only the bolNegative form of C8Trust is declared in this class part. The flag is passed
        ''' unchanged to GetFieldlong, and nothing here writes the field.
        ''' </summary>
        Public ReadOnly Property C8Trust(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C8TrustColumn), dt760_021.C8TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo C8
        '''</summary>
        Public Property C8() As Int64
            Get
                ' The plain getter always passes False for bolNegative, so C8 returns the same
                ' value as C8(False). The same pairing holds for every Int64 field in this row.
                Return Me.GetFieldlong(Me(Me.dt760_021.C8Column), Me.dt760_021.C8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField receives the column name along with the cell, matching the getter's
                ' arguments for the same column.
                Me.SetField(Me(Me.dt760_021.C8Column), Value, Me.dt760_021.C8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload forwards bolNegative to GetFieldlong. Writes always go through
        ''' the parameterless C8, which stores the value as given.
        ''' </summary>
        Public ReadOnly Property C8(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C8Column), dt760_021.C8Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo C9Perdite
        '''</summary>
        Public Property C9Perdite() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C9PerditeColumn), Me.dt760_021.C9PerditeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.C9PerditeColumn), Value, Me.dt760_021.C9PerditeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C9Perdite(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C9PerditeColumn), dt760_021.C9PerditeColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo C9DiCui
        '''</summary>
        Public Property C9DiCui() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C9DiCuiColumn), Me.dt760_021.C9DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.C9DiCuiColumn), Value, Me.dt760_021.C9DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C9DiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C9DiCuiColumn), dt760_021.C9DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo C9PerdPiena
        '''</summary>
        Public Property C9PerdPiena() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C9PerdPienaColumn), Me.dt760_021.C9PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.C9PerdPienaColumn), Value, Me.dt760_021.C9PerdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C9PerdPiena(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C9PerdPienaColumn), dt760_021.C9PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo C9
        '''</summary>
        Public Property C9() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C9Column), Me.dt760_021.C9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.C9Column), Value, Me.dt760_021.C9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C9(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C9Column), dt760_021.C9Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo C10Trust
        '''</summary>
        Public Property C10Trust() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C10TrustColumn), Me.dt760_021.C10TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.C10TrustColumn), Value, Me.dt760_021.C10TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C10Trust(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C10TrustColumn), dt760_021.C10TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo C10
        '''</summary>
        Public Property C10() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C10Column), Me.dt760_021.C10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.C10Column), Value, Me.dt760_021.C10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C10(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C10Column), dt760_021.C10Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo RitAccRN
        '''</summary>
        Public Property RitAccRN() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.RitAccRNColumn), Me.dt760_021.RitAccRNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.RitAccRNColumn), Value, Me.dt760_021.RitAccRNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitAccRN(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.RitAccRNColumn), dt760_021.RitAccRNColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo RitAccRNTrust
        '''</summary>
        Public Property RitAccRNTrust() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.RitAccRNTrustColumn), Me.dt760_021.RitAccRNTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.RitAccRNTrustColumn), Value, Me.dt760_021.RitAccRNTrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitAccRNTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.RitAccRNTrustColumn), dt760_021.RitAccRNTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo S17c1
        '''</summary>
        Public Property S17c1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S17c1Column), Me.dt760_021.S17c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.S17c1Column), Value, Me.dt760_021.S17c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S17c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S17c1Column), dt760_021.S17c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo S17
        '''</summary>
        Public Property S17() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S17Column), Me.dt760_021.S17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.S17Column), Value, Me.dt760_021.S17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S17(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S17Column), dt760_021.S17Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo S18c1
        '''</summary>
        Public Property S18c1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S18c1Column), Me.dt760_021.S18c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.S18c1Column), Value, Me.dt760_021.S18c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S18c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S18c1Column), dt760_021.S18c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo S18
        '''</summary>
        Public Property S18() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S18Column), Me.dt760_021.S18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.S18Column), Value, Me.dt760_021.S18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S18(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S18Column), dt760_021.S18Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo S19
        '''</summary>
        Public Property S19() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S19Column), Me.dt760_021.S19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.S19Column), Value, Me.dt760_021.S19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S19(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S19Column), dt760_021.S19Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo S20
        '''</summary>
        Public Property S20() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S20Column), Me.dt760_021.S20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.S20Column), Value, Me.dt760_021.S20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S20(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S20Column), dt760_021.S20Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Get e set per campo S21c1
        '''</summary>
        Public Property S21c1() As String
            Get
                ' The allowed-code check runs only on set. A value that entered the row any other
                ' way is returned here as stored, without validation.
                Return Me.GetFieldString(Me(Me.dt760_021.S21c1Column), Me.dt760_021.S21c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)

                ' The value must equal one entry of "  |60", compared ordinally and
                ' case-sensitively. So "60" and two spaces pass, while "6", "0", "|" and an empty
                ' string fail. A Nothing value skips the test and clears the column.
                If Value IsNot Nothing AndAlso Not ("  |60".Split("|"c).Contains(Value.ToString)) Then
                    ' A refused value only raises a modal message box and the setter returns. The
                    ' column keeps bridator previous value, no exception is thrown, and the caller
                    ' cannot tell that the write was dropped. MsgBox blocks until the user closes
                    ' it, so this path needs an interactive session.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S21c1 della tabella 760_021", Value.ToString))
                Else
                    ' Accepted values are stored exactly as given, with no trimming or case
                    ' change.
                    Me.SetField(Me(Me.dt760_021.S21c1Column), Value, Me.dt760_021.S21c1Column.ColumnName)
                End If

            End Set

        End Property

        '''<summary>
        '''Get e set per campo S21c2
        '''</summary>
        Public Property S21c2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.S21c2Column), Me.dt760_021.S21c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)

                ' This is the same whole-entry test, against " |A|B|C|D|E|F". Each single code from
                ' A to F passes, while fragments such as "A|B" or "|C", "AB" and lowercase "a"
                ' fail. An empty string fails, and Nothing skips the test and clears the column.
                If Value IsNot Nothing AndAlso Not (" |A|B|C|D|E|F".Split("|"c).Contains(Value.ToString)) Then
                    ' As with S21c1, a refused value leaves the column unchanged and is reported
                    ' only through the message box.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S21c2 della tabella 760_021", Value.ToString))
                Else
                    ' Only values that passed the test above reach the row through this property.
                    Me.SetField(Me(Me.dt760_021.S21c2Column), Value, Me.dt760_021.S21c2Column.ColumnName)
                End If

            End Set

        End Property

        '''<summary>
        '''Get e set per campo S21c3
        '''</summary>
        Public Property S21c3() As String
            Get
                ' Unlike S21c1 and S21c2, this setter stores any string without checking it
                ' against a set of codes.
                Return Me.GetFieldString(Me(Me.dt760_021.S21c3Column), Me.dt760_021.S21c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.S21c3Column), Value, Me.dt760_021.S21c3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Get e set per campo S21c4
        '''</summary>
        Public Property S21c4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.S21c4Column), Me.dt760_021.S21c4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.S21c4Column), Value, Me.dt760_021.S21c4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Get e set per campo S21c5
        '''</summary>
        Public Property S21c5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.S21c5Column), Me.dt760_021.S21c5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.S21c5Column), Value, Me.dt760_021.S21c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Get e set per campo S21c6
        '''</summary>
        Public Property S21c6() As Int64
            Get
                ' S21c6 is numeric even though S21c1 to S21c5 are strings, so it is read through
                ' GetFieldlong and has the bolNegative overload.
                Return Me.GetFieldlong(Me(Me.dt760_021.S21c6Column), Me.dt760_021.S21c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_021.S21c6Column), Value, Me.dt760_021.S21c6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other numeric fields, the parameterless S21c6 equals S21c6(False).
        ''' </summary>
        Public ReadOnly Property S21c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.S21c6Column), dt760_021.S21c6Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
