' Gives typed, named access to the columns of one BIL_001 row in the dsTraBIL_Periodo data set, as
' one part of the partial nested row class. Each property gets its column object from dtBIL_001,
' reads the row's current cell with Me(column), and passes that cell and the column's name to a
' DataRowBase helper. Reads go through GetFieldString or GetFieldShort, depending on the property
' type. Every write goes through SetField, so null handling and conversion are decided in those
' helpers, not here. The properties share no state beyond the row itself, so they can be called in
' any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Periodo
    Inherits DataSetBase

    Partial Public Class _BIL_001Row
        Inherits DataRowBase

#Region " Campi "

        ''' <summary>
        ''' Both the getter and the setter look up the column through dtBIL_001 on each call, so the
        ''' row needs a dtBIL_001 that exposes ProfCognomeColumn. The column name is passed with the
        ''' cell so the helper knows which field it is handling.
        ''' </summary>
        Public Property ProfCognome() As String
            Get
                ' The cell is read first and handed to GetFieldString, so the value returned for
                ' an empty or DBNull cell is chosen by that helper, not by this property.
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfCognomeColumn), Me.dtBIL_001.ProfCognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter passes the current cell, the new value and the column name to
                ' SetField. Nothing here trims the value, checks its length or compares it with
                ' the old value before the call.
                Me.SetField(Me(Me.dtBIL_001.ProfCognomeColumn), value, Me.dtBIL_001.ProfCognomeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The first name has its own column, apart from ProfCognome. No property in this class
        ''' joins or splits the two, so a caller who needs a full name must build it from both.
        ''' </summary>
        Public Property ProfNome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfNomeColumn), Me.dtBIL_001.ProfNomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfNomeColumn), value, Me.dtBIL_001.ProfNomeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The tax code goes straight to SetField. This property does no format or length check of
        ''' bridator own.
        ''' </summary>
        Public Property ProfCF() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfCFColumn), Me.dtBIL_001.ProfCFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfCFColumn), value, Me.dtBIL_001.ProfCFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the fields around it, this one is a Short. It is read through GetFieldShort, and
        ''' the setter only takes values from -32768 to 32767. Changing bridator type means changing the
        ''' column, the helper and the property together.
        ''' </summary>
        Public Property ProfQualifica() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_001.ProfQualificaColumn), Me.dtBIL_001.ProfQualificaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtBIL_001.ProfQualificaColumn), value, Me.dtBIL_001.ProfQualificaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property is typed as String and parses nothing, so a value such as "00123" reaches
        ''' SetField as text. Whether the leading zeros survive depends on the column and the
        ''' helper.
        ''' </summary>
        Public Property NumeroAlbo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NumeroAlboColumn), Me.dtBIL_001.NumeroAlboColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NumeroAlboColumn), value, Me.dtBIL_001.NumeroAlboColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The province code and bridator description are separate columns. Setting one does not update
        ''' the other.
        ''' </summary>
        Public Property SiglaProvincia() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.SiglaProvinciaColumn), Me.dtBIL_001.SiglaProvinciaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.SiglaProvinciaColumn), value, Me.dtBIL_001.SiglaProvinciaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property reads and writes only DesProvincia. Keeping it consistent with
        ''' SiglaProvincia is left to the caller.
        ''' </summary>
        Public Property DesProvincia() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DesProvinciaColumn), Me.dtBIL_001.DesProvinciaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.DesProvinciaColumn), value, Me.dtBIL_001.DesProvinciaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CognPresDel and NomePresDel form a second surname and first-name pair, shaped like
        ''' ProfCognome and ProfNome. Each uses its own column, and no code here links them.
        ''' </summary>
        Public Property CognPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognPresDelColumn), Me.dtBIL_001.CognPresDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognPresDelColumn), value, Me.dtBIL_001.CognPresDelColumn.ColumnName)
            End Set
        End Property

        Public Property NomePresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomePresDelColumn), Me.dtBIL_001.NomePresDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomePresDelColumn), value, Me.dtBIL_001.NomePresDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first of five ConformitaDes properties, with the suffixes NI, VA, AA, AI and
        ''' XX. Each wraps its own column and none reads another, so setting one never changes the
        ''' rest.
        ''' </summary>
        Public Property ConformitaDesNI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ConformitaDesNIColumn), Me.dtBIL_001.ConformitaDesNIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ConformitaDesNIColumn), value, Me.dtBIL_001.ConformitaDesNIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value passes straight through to DichConfCodColumn. No code here checks it against
        ''' DichConfNPag or the ConformitaDes fields.
        ''' </summary>
        Public Property DichConfCod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DichConfCodColumn), Me.dtBIL_001.DichConfCodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.DichConfCodColumn), value, Me.dtBIL_001.DichConfCodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is held as a String, so any comparison a caller makes is textual unless the
        ''' caller converts it first. As text, "10" sorts before "9".
        ''' </summary>
        Public Property DichConfNPag() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DichConfNPagColumn), Me.dtBIL_001.DichConfNPagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.DichConfNPagColumn), value, Me.dtBIL_001.DichConfNPagColumn.ColumnName)
            End Set
        End Property

        Public Property ConformitaDesVA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ConformitaDesVAColumn), Me.dtBIL_001.ConformitaDesVAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ConformitaDesVAColumn), value, Me.dtBIL_001.ConformitaDesVAColumn.ColumnName)
            End Set
        End Property

        Public Property ConformitaDesAA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ConformitaDesAAColumn), Me.dtBIL_001.ConformitaDesAAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ConformitaDesAAColumn), value, Me.dtBIL_001.ConformitaDesAAColumn.ColumnName)
            End Set
        End Property

        Public Property ConformitaDesAI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ConformitaDesAIColumn), Me.dtBIL_001.ConformitaDesAIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ConformitaDesAIColumn), value, Me.dtBIL_001.ConformitaDesAIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The suffixes of the two families do not match. XX and AI have no Escludi counterpart
        ''' here, and Escludi_VP has no ConformitaDes counterpart, so code that pairs the families
        ''' must not assume one flag per description.
        ''' </summary>
        Public Property ConformitaDesXX() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ConformitaDesXXColumn), Me.dtBIL_001.ConformitaDesXXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ConformitaDesXXColumn), value, Me.dtBIL_001.ConformitaDesXXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property has the same wrapper shape as the fields above it, with no validation and
        ''' no length limit in the property itself.
        ''' </summary>
        Public Property DenGruppoSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DenGruppoSocColumn), Me.dtBIL_001.DenGruppoSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.DenGruppoSocColumn), value, Me.dtBIL_001.DenGruppoSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler15 through Filler20 are String wrappers identical to the named fields. Nothing
        ''' else in this class reads or writes them.
        ''' </summary>
        Public Property Filler15() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler15Column), Me.dtBIL_001.Filler15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler15Column), value, Me.dtBIL_001.Filler15Column.ColumnName)
            End Set
        End Property

        Public Property Filler16() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler16Column), Me.dtBIL_001.Filler16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler16Column), value, Me.dtBIL_001.Filler16Column.ColumnName)
            End Set
        End Property

        Public Property Filler17() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler17Column), Me.dtBIL_001.Filler17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler17Column), value, Me.dtBIL_001.Filler17Column.ColumnName)
            End Set
        End Property

        Public Property Filler18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler18Column), Me.dtBIL_001.Filler18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler18Column), value, Me.dtBIL_001.Filler18Column.ColumnName)
            End Set
        End Property

        Public Property Filler19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler19Column), Me.dtBIL_001.Filler19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler19Column), value, Me.dtBIL_001.Filler19Column.ColumnName)
            End Set
        End Property

        Public Property Filler20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler20Column), Me.dtBIL_001.Filler20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler20Column), value, Me.dtBIL_001.Filler20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike Filler15 to Filler20, this filler is a Short and is read with GetFieldShort.
        ''' Callers must pass a Short, and the column and the helper must stay numeric together.
        ''' </summary>
        Public Property Filler21() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_001.Filler21Column), Me.dtBIL_001.Filler21Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtBIL_001.Filler21Column), value, Me.dtBIL_001.Filler21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first of four Escludi flags, with the suffixes NI, VA, VP and AA. The flags
        ''' are stored as String rather than Boolean, so the setter accepts any text, and readers
        ''' must agree on the values they test for.
        ''' </summary>
        Public Property Escludi_NI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_NIColumn), Me.dtBIL_001.Escludi_NIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_NIColumn), value, Me.dtBIL_001.Escludi_NIColumn.ColumnName)
            End Set
        End Property

        Public Property Escludi_VA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_VAColumn), Me.dtBIL_001.Escludi_VAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_VAColumn), value, Me.dtBIL_001.Escludi_VAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VP appears only in this flag. No property here ties it to a description column.
        ''' </summary>
        Public Property Escludi_VP() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_VPColumn), Me.dtBIL_001.Escludi_VPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_VPColumn), value, Me.dtBIL_001.Escludi_VPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other Escludi flags, this one stands alone: setting Escludi_AA does not touch
        ''' ConformitaDesAA or any other column.
        ''' </summary>
        Public Property Escludi_AA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_AAColumn), Me.dtBIL_001.Escludi_AAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_AAColumn), value, Me.dtBIL_001.Escludi_AAColumn.ColumnName)
            End Set
        End Property


#End Region                        'Campi

    End Class                       'Fine classe _BIL_001Row

End Class
