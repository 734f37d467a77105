' Exposes each column of an IVA_088 table row as a typed property, so callers read and write the
' row by property name instead of by column object. Every accessor follows the same path. It
' fetches the raw column value through the row indexer, using the column object held by dtIVA_088.
' It hands that value, with the column name, to a base-class helper: GetFieldString, GetFieldShort
' or SetField. Then it stores the local back into the same column. The properties share no state
' apart from the row itself, need no call order between them, and GestF24 is the one setter that
' checks its input before storing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' DichColl18 shows the pattern every String column here repeats: the getter converts the
        ''' stored object with GetFieldString, the setter delegates to SetField, and the column name
        ''' is passed along so the base-class helper knows which field it is handling.
        ''' </summary>
        Public Property DichColl18() As String
            Get
                ' Uses the DataColumn overload of the row indexer, which takes the column object
                ' from dtIVA_088 directly instead of resolving a column name.
                Dim value As Object = Me(Me.dtIVA_088.DichColl18Column)
                ' How DBNull or an unexpected stored type becomes a String is decided entirely by
                ' GetFieldString, since this getter adds no handling of its own; what an empty
                ' column reads as is whatever that helper returns.
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.DichColl18Column.ColumnName)
                ' Writing the local back means the column holds whatever GetFieldString left in
                ' it. Because this is an indexer assignment, it goes through the DataRow set path
                ' and raises the table's column-change events even though the caller only read the
                ' property.
                Me(Me.dtIVA_088.DichColl18Column) = value
                Return result
            End Get
            Set(ByVal value As String)
                ' The setter starts from the value already stored, so SetField has both the old
                ' content and the incoming String to work from.
                Dim retValue As Object = Me(Me.dtIVA_088.DichColl18Column)
                ' SetField receives the stored object, the new value and the column name. The
                ' value written to the row is the one left in retValue when this call returns.
                Me.SetField(retValue, value, Me.dtIVA_088.DichColl18Column.ColumnName)
                ' This assignment is what puts the result into the row, so the column is written
                ' on every set, even when retValue comes back unchanged.
                Me(Me.dtIVA_088.DichColl18Column) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Same read, convert and write-back sequence as DichColl18, applied to the DichColl19
        ''' column.
        ''' </summary>
        Public Property DichColl19() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.DichColl19Column)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.DichColl19Column.ColumnName)
                Me(Me.dtIVA_088.DichColl19Column) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.DichColl19Column)
                Me.SetField(retValue, value, Me.dtIVA_088.DichColl19Column.ColumnName)
                Me(Me.dtIVA_088.DichColl19Column) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Each DichColl property is an independent String column, so assigning one never changes
        ''' the others.
        ''' </summary>
        Public Property DichColl20() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.DichColl20Column)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.DichColl20Column.ColumnName)
                Me(Me.dtIVA_088.DichColl20Column) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.DichColl20Column)
                Me.SetField(retValue, value, Me.dtIVA_088.DichColl20Column.ColumnName)
                Me(Me.dtIVA_088.DichColl20Column) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Short columns follow the String pattern but convert through GetFieldShort. The setter
        ''' passes the Short straight to SetField with no range check, so any value from -32768 to
        ''' 32767 reaches the helper.
        ''' </summary>
        Public Property DicGiaTras() As Short
            Get
                Dim value As Object = Me(Me.dtIVA_088.DicGiaTrasColumn)
                ' The Short result comes from GetFieldShort, so what a DBNull column reads as
                ' depends on that helper and not on this getter.
                Dim result As Short = Me.GetFieldShort(value, Me.dtIVA_088.DicGiaTrasColumn.ColumnName)
                Me(Me.dtIVA_088.DicGiaTrasColumn) = value
                Return result
            End Get
            Set(ByVal value As Short)
                Dim retValue As Object = Me(Me.dtIVA_088.DicGiaTrasColumn)
                ' The Short is handed to the same SetField used by the String setters; any
                ' distinction by type is made inside the base class.
                Me.SetField(retValue, value, Me.dtIVA_088.DicGiaTrasColumn.ColumnName)
                Me(Me.dtIVA_088.DicGiaTrasColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' ProtTel and ProgrTel are separate String columns with nothing here relating them, so
        ''' updating one leaves the other as it was.
        ''' </summary>
        Public Property ProtTel() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.ProtTelColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.ProtTelColumn.ColumnName)
                Me(Me.dtIVA_088.ProtTelColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.ProtTelColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.ProtTelColumn.ColumnName)
                Me(Me.dtIVA_088.ProtTelColumn) = retValue
            End Set
        End Property

        Public Property ProgrTel() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.ProgrTelColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.ProgrTelColumn.ColumnName)
                Me(Me.dtIVA_088.ProgrTelColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.ProgrTelColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.ProgrTelColumn.ColumnName)
                Me(Me.dtIVA_088.ProgrTelColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' ProtAnn and ProgrAnn are likewise two independent String columns, each written only
        ''' through its own setter.
        ''' </summary>
        Public Property ProtAnn() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.ProtAnnColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.ProtAnnColumn.ColumnName)
                Me(Me.dtIVA_088.ProtAnnColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.ProtAnnColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.ProtAnnColumn.ColumnName)
                Me(Me.dtIVA_088.ProtAnnColumn) = retValue
            End Set
        End Property

        Public Property ProgrAnn() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.ProgrAnnColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.ProgrAnnColumn.ColumnName)
                Me(Me.dtIVA_088.ProgrAnnColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.ProgrAnnColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.ProgrAnnColumn.ColumnName)
                Me(Me.dtIVA_088.ProgrAnnColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts any String, Nothing included, and leaves its treatment entirely to
        ''' SetField.
        ''' </summary>
        Public Property DicErr() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.DicErrColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.DicErrColumn.ColumnName)
                Me(Me.dtIVA_088.DicErrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.DicErrColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.DicErrColumn.ColumnName)
                Me(Me.dtIVA_088.DicErrColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Like the other Short properties, this one accepts any Short on assignment. Only
        ''' GestF24 restricts bridator values in this class.
        ''' </summary>
        Public Property TipoPred() As Short
            Get
                Dim value As Object = Me(Me.dtIVA_088.TipoPredColumn)
                Dim result As Short = Me.GetFieldShort(value, Me.dtIVA_088.TipoPredColumn.ColumnName)
                Me(Me.dtIVA_088.TipoPredColumn) = value
                Return result
            End Get
            Set(ByVal value As Short)
                Dim retValue As Object = Me(Me.dtIVA_088.TipoPredColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.TipoPredColumn.ColumnName)
                Me(Me.dtIVA_088.TipoPredColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Plain String accessor, with no validation applied before SetField.
        ''' </summary>
        Public Property Prosp26PR() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.Prosp26PRColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.Prosp26PRColumn.ColumnName)
                Me(Me.dtIVA_088.Prosp26PRColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.Prosp26PRColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.Prosp26PRColumn.ColumnName)
                Me(Me.dtIVA_088.Prosp26PRColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' NumQuaInter is stored as a Short. An Integer above 32767 or below -32768 cannot reach
        ''' this setter, because the narrowing to Short fails before the setter body runs.
        ''' </summary>
        Public Property NumQuaInter() As Short
            Get
                Dim value As Object = Me(Me.dtIVA_088.NumQuaInterColumn)
                Dim result As Short = Me.GetFieldShort(value, Me.dtIVA_088.NumQuaInterColumn.ColumnName)
                Me(Me.dtIVA_088.NumQuaInterColumn) = value
                Return result
            End Get
            Set(ByVal value As Short)
                Dim retValue As Object = Me(Me.dtIVA_088.NumQuaInterColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.NumQuaInterColumn.ColumnName)
                Me(Me.dtIVA_088.NumQuaInterColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Same unvalidated String pattern; whatever text is assigned is passed through to
        ''' SetField.
        ''' </summary>
        Public Property CertifTrib() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.CertifTribColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.CertifTribColumn.ColumnName)
                Me(Me.dtIVA_088.CertifTribColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.CertifTribColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.CertifTribColumn.ColumnName)
                Me(Me.dtIVA_088.CertifTribColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' The getter returns whatever Short is stored, without checking it against the values the
        ''' setter allows, so a value written by other means reads back unchanged.
        ''' </summary>
        Public Property GestF24() As Short
            Get
                Dim value As Object = Me(Me.dtIVA_088.GestF24Column)
                Dim result As Short = Me.GetFieldShort(value, Me.dtIVA_088.GestF24Column.ColumnName)
                Me(Me.dtIVA_088.GestF24Column) = value
                Return result
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search on the value's text, not a list lookup. 0 gives
                ' "0" and 1 gives "1", and both are found. 2 gives "2", -1 gives "-1" and 10 gives
                ' "10", none of which occurs in "0|1". The text of a Short can never be "|" or
                ' "0|1", so only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value shows a modal message box with the offending value and
                    ' returns normally. No exception is raised and the column keeps bridator
                    ' previous content. Callers that need to know whether the assignment took
                    ' effect must read the property again. Because of the message box, this
                    ' setter blocks on a user prompt, so it is only suitable where a UI thread
                    ' is present.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestF24 della tabella IVA_088", value.ToString()))
                Else
                    ' Accepted values take the same path as the other setters: read the current
                    ' object, let SetField update the local, store it back.
                    Dim retValue As Object = Me(Me.dtIVA_088.GestF24Column)
                    Me.SetField(retValue, value, Me.dtIVA_088.GestF24Column.ColumnName)
                    Me(Me.dtIVA_088.GestF24Column) = retValue
                End If
            End Set
        End Property

        ''' <summary>
        ''' The date and time of this change are two independent String columns stored as text
        ''' without parsing, so their format is not checked here.
        ''' </summary>
        Public Property DatVarVA() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.DatVarVAColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.DatVarVAColumn.ColumnName)
                Me(Me.dtIVA_088.DatVarVAColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.DatVarVAColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.DatVarVAColumn.ColumnName)
                Me(Me.dtIVA_088.DatVarVAColumn) = retValue
            End Set
        End Property

        Public Property OraVarVA() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.OraVarVAColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.OraVarVAColumn.ColumnName)
                Me(Me.dtIVA_088.OraVarVAColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.OraVarVAColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.OraVarVAColumn.ColumnName)
                Me(Me.dtIVA_088.OraVarVAColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Stored as free text, with no parsing or format check before SetField.
        ''' </summary>
        Public Property OraVarOmn() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.OraVarOmnColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.OraVarOmnColumn.ColumnName)
                Me(Me.dtIVA_088.OraVarOmnColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.OraVarOmnColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.OraVarOmnColumn.ColumnName)
                Me(Me.dtIVA_088.OraVarOmnColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' This accounting change date and the time that follows are separate String columns.
        ''' Nothing here keeps them in step, so each must be assigned on bridator own when one
        ''' changes.
        ''' </summary>
        Public Property Var_DataContab() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.Var_DataContabColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.Var_DataContabColumn.ColumnName)
                Me(Me.dtIVA_088.Var_DataContabColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.Var_DataContabColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.Var_DataContabColumn.ColumnName)
                Me(Me.dtIVA_088.Var_DataContabColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' The counterpart of Var_DataContab. Its value is a String passed straight to SetField,
        ''' and nothing here checks that it belongs with the date.
        ''' </summary>
        Public Property Var_OraContab() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.Var_OraContabColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.Var_OraContabColumn.ColumnName)
                Me(Me.dtIVA_088.Var_OraContabColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.Var_OraContabColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.Var_OraContabColumn.ColumnName)
                Me(Me.dtIVA_088.Var_OraContabColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' The String columns from here to RicAltAvvTel are handled identically, and assigning one
        ''' never updates any of the others.
        ''' </summary>
        Public Property AvvTelInt() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.AvvTelIntColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.AvvTelIntColumn.ColumnName)
                Me(Me.dtIVA_088.AvvTelIntColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.AvvTelIntColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.AvvTelIntColumn.ColumnName)
                Me(Me.dtIVA_088.AvvTelIntColumn) = retValue
            End Set
        End Property

        Public Property RicAvvTel() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.RicAvvTelColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.RicAvvTelColumn.ColumnName)
                Me(Me.dtIVA_088.RicAvvTelColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.RicAvvTelColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.RicAvvTelColumn.ColumnName)
                Me(Me.dtIVA_088.RicAvvTelColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Any String is accepted and stored as given, because no conversion or allowed-value check
        ''' is made for this column.
        ''' </summary>
        Public Property BlackOut() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.BlackOutColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.BlackOutColumn.ColumnName)
                Me(Me.dtIVA_088.BlackOutColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.BlackOutColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.BlackOutColumn.ColumnName)
                Me(Me.dtIVA_088.BlackOutColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' Separate from AvvTelInt, although the two names are similar. Each column keeps its own
        ''' value and is written only by its own setter.
        ''' </summary>
        Public Property AvvAltTelInt() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.AvvAltTelIntColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.AvvAltTelIntColumn.ColumnName)
                Me(Me.dtIVA_088.AvvAltTelIntColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.AvvAltTelIntColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.AvvAltTelIntColumn.ColumnName)
                Me(Me.dtIVA_088.AvvAltTelIntColumn) = retValue
            End Set
        End Property

        Public Property RicAltAvvTel() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.RicAltAvvTelColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.RicAltAvvTelColumn.ColumnName)
                Me(Me.dtIVA_088.RicAltAvvTelColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.RicAltAvvTelColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.RicAltAvvTelColumn.ColumnName)
                Me(Me.dtIVA_088.RicAltAvvTelColumn) = retValue
            End Set
        End Property

        ''' <summary>
        ''' The three ChkLst_Lett properties are separate String columns that the code does not make
        ''' mutually exclusive, so setting one leaves the other two as they were.
        ''' </summary>
        Public Property ChkLst_LettYes() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.ChkLst_LettYesColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.ChkLst_LettYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLst_LettYesColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.ChkLst_LettYesColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.ChkLst_LettYesColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLst_LettYesColumn) = retValue
            End Set
        End Property

        Public Property ChkLst_LettNo() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.ChkLst_LettNoColumn)
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.ChkLst_LettNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLst_LettNoColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim retValue As Object = Me(Me.dtIVA_088.ChkLst_LettNoColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.ChkLst_LettNoColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLst_LettNoColumn) = retValue
            End Set
        End Property

        Public Property ChkLst_LettUnNec() As String
            Get
                Dim value As Object = Me(Me.dtIVA_088.ChkLst_LettUnNecColumn)
                ' Last getter of the class, ending the same way as the rest: read the column,
                ' convert it with GetFieldString, write the object back and return the converted
                ' String.
                Dim result As String = Me.GetFieldString(value, Me.dtIVA_088.ChkLst_LettUnNecColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLst_LettUnNecColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                ' As in every setter here except GestF24, the incoming String reaches SetField
                ' unchecked and the column is rewritten afterwards.
                Dim retValue As Object = Me(Me.dtIVA_088.ChkLst_LettUnNecColumn)
                Me.SetField(retValue, value, Me.dtIVA_088.ChkLst_LettUnNecColumn.ColumnName)
                Me(Me.dtIVA_088.ChkLst_LettUnNecColumn) = retValue
            End Set
        End Property

    End Class
End Class
