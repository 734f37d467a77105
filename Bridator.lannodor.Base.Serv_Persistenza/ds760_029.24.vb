' Extends the framework's DataSetBase with a strongly typed row class for table 760_029, in which
' each property reads or writes one column of the dt760_029 table that the row reaches through Me.
' Getters pass the column's current value from the row indexer, together with the column name, to
' the base helpers GetFieldlong, GetFieldString or GetFieldShort. Setters hand the current value,
' the new value and the column name to SetField(Of T). Every Int64 column also has a read-only
' overload that takes a bolNegative flag and forwards it to GetFieldlong. Six Int16 setters check
' the value's text against a pipe-joined list of combo entries before writing, and show a message
' box instead of writing when the check fails.
Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Strongly typed DataRow"
    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Int64 column. Reads and writes go through the base-class helpers and not the raw
        ''' indexer, so the row never casts the stored value itself.
        ''' </summary>
        Public Property Q62ReddRF_Ires() As Int64
            Get
                ' Me(column) uses the DataRow column indexer to fetch the stored value.
                ' GetFieldlong returns it as Int64, and the column name is passed along with it.
                Return GetFieldlong(Me(Me.dt760_029.Q62ReddRF_IresColumn), Me.dt760_029.Q62ReddRF_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                ' Any Int64 is forwarded to SetField, because this setter has no range or list
                ' check, unlike the combo-backed Int16 columns further down.
                Me.SetField(Of Int64)(Me(Me.dt760_029.Q62ReddRF_IresColumn), value, Me.dt760_029.Q62ReddRF_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this property when a Boolean argument is supplied, as in
        ''' row.Q62ReddRF_Ires(True). It is read-only and reads the same column as the parameterless
        ''' property, with bolNegative as the extra argument to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q62ReddRF_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ReddRF_IresColumn), Me.dt760_029.Q62ReddRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column with no allowed-value test, so whatever text the caller supplies goes
        ''' straight to SetField(Of String).
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(Me.dt760_029.ForzaDatiColumn), Me.dt760_029.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_029.ForzaDatiColumn), value, Me.dt760_029.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 column read through GetFieldShort. Unlike the S_ combo columns below, its setter
        ''' accepts every Int16 value.
        ''' </summary>
        Public Property Provenienza() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_029.ProvenienzaColumn), Me.dt760_029.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Of Int16)(Me(Me.dt760_029.ProvenienzaColumn), value, Me.dt760_029.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column. It is read and written through the same GetFieldString and SetField(Of
        ''' String) pair as ForzaDati.
        ''' </summary>
        Public Property ForzaQuadroSocNoOp() As String
            Get
                Return GetFieldString(Me(Me.dt760_029.ForzaQuadroSocNoOpColumn), Me.dt760_029.ForzaQuadroSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_029.ForzaQuadroSocNoOpColumn), value, Me.dt760_029.ForzaQuadroSocNoOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S_StartUp, S_Impegno and S_SogNoObb share the S_ prefix with the combo columns, but they
        ''' are String columns and are written without any list check.
        ''' </summary>
        Public Property S_StartUp() As String
            Get
                Return GetFieldString(Me(Me.dt760_029.S_StartUpColumn), Me.dt760_029.S_StartUpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_029.S_StartUpColumn), value, Me.dt760_029.S_StartUpColumn.ColumnName)
            End Set
        End Property

        Public Property S_Impegno() As String
            Get
                Return GetFieldString(Me(Me.dt760_029.S_ImpegnoColumn), Me.dt760_029.S_ImpegnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_029.S_ImpegnoColumn), value, Me.dt760_029.S_ImpegnoColumn.ColumnName)
            End Set
        End Property

        Public Property S_SogNoObb() As String
            Get
                Return GetFieldString(Me(Me.dt760_029.S_SogNoObbColumn), Me.dt760_029.S_SogNoObbColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_029.S_SogNoObbColumn), value, Me.dt760_029.S_SogNoObbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 column whose setter, unlike its getter, accepts only the values listed in the
        ''' check below.
        ''' </summary>
        Public Property S_CausaEscl() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_029.S_CausaEsclColumn), Me.dt760_029.S_CausaEsclColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Membership is tested with String.Contains on the pipe-joined list, so a value
                ' passes when bridator decimal text occurs anywhere in that string. The list mirrors
                ' the combo's entries 0 through 12.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12".Contains(value.ToString) Then
                    ' A rejected value is not stored. The column keeps bridator previous value, the
                    ' setter returns normally and the only signal is this modal message box, so
                    ' code that sets the property cannot tell from the call that nothing was
                    ' written.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CausaEscl della tabella 760_029", value.ToString))
                Else
                    ' Reached only when the text test succeeds. For example, 12 becomes "12",
                    ' which occurs at the end of the list, so it is written. 13 becomes "13",
                    ' which occurs nowhere, so the message box is shown instead. -1 becomes "-1",
                    ' and since the list has no minus sign it is rejected too.
                    Me.SetField(Of Int16)(Me(Me.dt760_029.S_CausaEsclColumn), value, Me.dt760_029.S_CausaEsclColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_CausaDisap() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_029.S_CausaDisapColumn), Me.dt760_029.S_CausaDisapColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This list leaves out 1 and adds 99. Value 1 gives "1", which never occurs in
                ' this string, so it is rejected. Value 9 matches both the single entry and the
                ' digits of 99, and value 99 also passes.
                If Not "0|2|3|4|5|6|7|8|9|99".Contains(value.ToString) Then
                    ' The message text is fixed and names this column, so each checked setter
                    ' carries its own copy. Renaming a column or table means editing the matching
                    ' string as well.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CausaDisap della tabella 760_029", value.ToString))
                Else
                    ' Runs only when the value passed the list test above. The column keeps its
                    ' earlier value on the other branch.
                    Me.SetField(Of Int16)(Me(Me.dt760_029.S_CausaDisapColumn), value, Me.dt760_029.S_CausaDisapColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_SocNonOp() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_029.S_SocNonOpColumn), Me.dt760_029.S_SocNonOpColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' S_SocNonOp, S_Irap and S_IVA all use the list 0 to 3. Keep each one in step with
                ' bridator own combo when the allowed entries change.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    ' The message shows value.ToString, which is the same text that failed the
                    ' Contains test, so the user sees exactly what was rejected.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_SocNonOp della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Of Int16)(Me(Me.dt760_029.S_SocNonOpColumn), value, Me.dt760_029.S_SocNonOpColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_Irap() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_029.S_IrapColumn), Me.dt760_029.S_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Same four-entry test as S_SocNonOp. For example, 4 gives "4", which is absent,
                ' so it is rejected, while 3 passes.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Irap della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Of Int16)(Me(Me.dt760_029.S_IrapColumn), value, Me.dt760_029.S_IrapColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_IVA() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_029.S_IVAColumn), Me.dt760_029.S_IVAColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The check runs before SetField, so a value outside the list never reaches the
                ' base class or the table.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_IVA della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Of Int16)(Me(Me.dt760_029.S_IVAColumn), value, Me.dt760_029.S_IVAColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_CasiPar() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_029.S_CasiParColumn), Me.dt760_029.S_CasiParColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Shortest list, with entries 0 to 2. Value 3 is rejected. Value 12 gives "12",
                ' which does not occur in "0|1|2" because a pipe sits between the 1 and the 2, so
                ' it is rejected as well.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CasiPar della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Of Int16)(Me(Me.dt760_029.S_CasiParColumn), value, Me.dt760_029.S_CasiParColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int16 column without a combo list, so any Int16, including negatives, is forwarded to
        ''' SetField.
        ''' </summary>
        Public Property A2020_GG() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_029.A2020_GGColumn), Me.dt760_029.A2020_GGColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Of Int16)(Me(Me.dt760_029.A2020_GGColumn), value, Me.dt760_029.A2020_GGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the A2020 Int64 columns. Each one repeats the GetFieldlong and SetField(Of
        ''' Int64) pattern and has a bolNegative overload.
        ''' </summary>
        Public Property A2020_Beni() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_029.A2020_BeniColumn), Me.dt760_029.A2020_BeniColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_029.A2020_BeniColumn), value, Me.dt760_029.A2020_BeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as A2020_Beni(), adding only the bolNegative argument passed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property A2020_Beni(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_BeniColumn), Me.dt760_029.A2020_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A2020_ImmA10() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_029.A2020_ImmA10Column), Me.dt760_029.A2020_ImmA10Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_029.A2020_ImmA10Column), value, Me.dt760_029.A2020_ImmA10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_ImmA10(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmA10Column), Me.dt760_029.A2020_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A2020_ImmAb() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_029.A2020_ImmAbColumn), Me.dt760_029.A2020_ImmAbColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_029.A2020_ImmAbColumn), value, Me.dt760_029.A2020_ImmAbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_ImmAb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmAbColumn), Me.dt760_029.A2020_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter stores the value unchanged. No A2020 setter here derives or totals values
        ''' from the other A2020 columns.
        ''' </summary>
        Public Property A2020_Imm() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_029.A2020_ImmColumn), Me.dt760_029.A2020_ImmColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_029.A2020_ImmColumn), value, Me.dt760_029.A2020_ImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_Imm(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmColumn), Me.dt760_029.A2020_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other A2020 amounts, this column is read through GetFieldlong, so its Int64
        ''' value comes back after the same conversion as Q62ReddRF_Ires.
        ''' </summary>
        Public Property A2020_Altre() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_029.A2020_AltreColumn), Me.dt760_029.A2020_AltreColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_029.A2020_AltreColumn), value, Me.dt760_029.A2020_AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_Altre(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_AltreColumn), Me.dt760_029.A2020_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter reads the column named by A2020_RicaviColumn.ColumnName, so the property name
        ''' and the column name must stay in step through that column object.
        ''' </summary>
        Public Property A2020_Ricavi() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_029.A2020_RicaviColumn), Me.dt760_029.A2020_RicaviColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_029.A2020_RicaviColumn), value, Me.dt760_029.A2020_RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_RicaviColumn), Me.dt760_029.A2020_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A2020_IncRim() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_029.A2020_IncRimColumn), Me.dt760_029.A2020_IncRimColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_029.A2020_IncRimColumn), value, Me.dt760_029.A2020_IncRimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_IncRim(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_IncRimColumn), Me.dt760_029.A2020_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Int64 column of the row. It follows the same pattern, with a parameterless
        ''' read-write property and a read-only bolNegative overload.
        ''' </summary>
        Public Property A2020_Prov() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_029.A2020_ProvColumn), Me.dt760_029.A2020_ProvColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_029.A2020_ProvColumn), value, Me.dt760_029.A2020_ProvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so code that needs to write this column must use the parameterless A2020_Prov
        ''' property.
        ''' </summary>
        Public ReadOnly Property A2020_Prov(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ProvColumn), Me.dt760_029.A2020_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
