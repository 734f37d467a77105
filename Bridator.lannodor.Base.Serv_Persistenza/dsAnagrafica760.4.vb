Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Exposes the columns of one row of table 760_001 as typed properties, and the DataRow
        ''' cell is the only place any of them keeps data. Each getter passes the raw cell value and
        ''' the column name from dt760_001 to GetFieldString or GetFieldShort on the row base class.
        ''' Each setter passes the current cell value, the new value and the column name to
        ''' SetField. No property reads or writes any column but its own, so related fields are
        ''' never kept in step here. Only SessoR and CodCarR test the new value against a fixed
        ''' list; on a mismatch they show a message box instead of writing.
        ''' </summary>
        Public Property CodFisR() As String
            Get
                ' The cell is read through the DataRow indexer with the column object and handed
                ' to GetFieldString together with the column name. GetFieldString turns it into
                ' the String returned here. Every getter in this file uses the same pair of
                ' arguments.
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisRColumn), Me.dt760_001.CodFisRColumn.ColumnName)
            End Get
            Set
                ' SetField receives the cell's current value as well as the new value and the
                ' column name, so the write goes through the row base class rather than straight
                ' into the indexer. Assigning Me(column) directly would bypass SetField.
                Me.SetField(Me(Me.dt760_001.CodFisRColumn), value, Me.dt760_001.CodFisRColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaSocR() As String
            Get
                ' CodAnaSocR is read and written on its own column with no link to CodFisR or
                ' CodFisSocDic_IRAP, so changing one code leaves the others as they were.
                Return Me.GetFieldString(Me(Me.dt760_001.CodAnaSocRColumn), Me.dt760_001.CodAnaSocRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodAnaSocRColumn), value, Me.dt760_001.CodAnaSocRColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisSocDic_IRAP() As String
            Get
                ' The getter has no check of its own, so what a caller sees for a null cell here
                ' is decided inside GetFieldString, not by this property.
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisSocDic_IRAPColumn), Me.dt760_001.CodFisSocDic_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodFisSocDic_IRAPColumn), value, Me.dt760_001.CodFisSocDic_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CognomeRColumn), Me.dt760_001.CognomeRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CognomeRColumn), value, Me.dt760_001.CognomeRColumn.ColumnName)
            End Set
        End Property

        Public Property NomeR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NomeRColumn), Me.dt760_001.NomeRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.NomeRColumn), value, Me.dt760_001.NomeRColumn.ColumnName)
            End Set
        End Property

        Public Property SessoR() As String
            Get
                ' The allowed-list test runs only in the setter. A value placed in the cell
                ' without this property, for example when the table is filled, is returned here as
                ' stored, even if it is not blank, M or F.
                Return Me.GetFieldString(Me(Me.dt760_001.SessoRColumn), Me.dt760_001.SessoRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The test is a match against bridator items of the list text, so only a blank, "M"
                ' and "F" pass. A Nothing value skips the test and clears the column.
                If value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(value.ToString) Then
                    ' A rejected value only shows this message. The column keeps bridator previous
                    ' value and no exception reaches the caller, so code that sets this property
                    ' cannot tell that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoR della tabella 760_001", value.ToString))
                Else
                    ' Only Nothing, a single space, "M" and "F" reach this line. The match is
                    ' exact and case-sensitive, so "m", "M " and an empty string all take the
                    ' message branch instead.
                    Me.SetField(Me(Me.dt760_001.SessoRColumn), value, Me.dt760_001.SessoRColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Dates in this row are stored as text and are not checked here, so whatever format the
        ''' caller sets is written unchanged.
        ''' </summary>
        Public Property DatNasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatNasRColumn), Me.dt760_001.DatNasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.DatNasRColumn), value, Me.dt760_001.DatNasRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The birth place code, its name and ProNasR are three separate columns with three
        ''' separate setters. Nothing here makes ComNasR agree with CodComNasR, and writing one
        ''' leaves the others unchanged.
        ''' </summary>
        Public Property CodComNasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComNasRColumn), Me.dt760_001.CodComNasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodComNasRColumn), value, Me.dt760_001.CodComNasRColumn.ColumnName)
            End Set
        End Property

        Public Property ComNasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComNasRColumn), Me.dt760_001.ComNasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.ComNasRColumn), value, Me.dt760_001.ComNasRColumn.ColumnName)
            End Set
        End Property

        Public Property ProNasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProNasRColumn), Me.dt760_001.ProNasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.ProNasRColumn), value, Me.dt760_001.ProNasRColumn.ColumnName)
            End Set
        End Property

        Public Property CodCarR() As Short
            Get
                ' GetFieldShort decides how the stored cell becomes a Short. Because the return
                ' type is Short, a caller always gets a number and cannot see from this property
                ' alone whether the cell was empty.
                Return Me.GetFieldShort(Me(Me.dt760_001.CodCarRColumn), Me.dt760_001.CodCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short is turned into bridator decimal text and searched for in the list text. For
                ' example, 3 and 10 pass, while 7, 11 and 12 are not found and are rejected.
                If Not "0|1|2|3|4|5|6|8|9|10|13|14|15".Contains(value.ToString) Then
                    ' As with SessoR, a rejected code leaves the column unchanged and only shows a
                    ' message box.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodCarR della tabella 760_001", value.ToString))
                Else
                    ' Because the list is searched as a substring rather than split and matched,
                    ' any number whose text occurs inside the list passes. With the current list,
                    ' every passing value is also one of the listed codes. Adding a code such as
                    ' 77 would also let 7 through.
                    Me.SetField(Me(Me.dt760_001.CodCarRColumn), value, Me.dt760_001.CodCarRColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatCarR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatCarRColumn), Me.dt760_001.DatCarRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.DatCarRColumn), value, Me.dt760_001.DatCarRColumn.ColumnName)
            End Set
        End Property

        Public Property TelefonoR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.TelefonoRColumn), Me.dt760_001.TelefonoRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.TelefonoRColumn), value, Me.dt760_001.TelefonoRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike CodCarR, this Short column has no allowed-value check, and any value is written.
        ''' </summary>
        Public Property RifConv() As Short
            Get
                ' RifConv goes through GetFieldShort like CodCarR, so both Short columns share the
                ' same conversion from the stored cell.
                Return Me.GetFieldShort(Me(Me.dt760_001.RifConvColumn), Me.dt760_001.RifConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.RifConvColumn), value, Me.dt760_001.RifConvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The mail flags are plain strings with no allowed-value check here, so any text is stored
        ''' as given.
        ''' </summary>
        Public Property NonInviareMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NonInviareMailColumn), Me.dt760_001.NonInviareMailColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.NonInviareMailColumn), value, Me.dt760_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nothing in these setters relates NonInviareMail to the MailInviata columns. Each write
        ''' touches one column only, so setting one flag never changes another.
        ''' </summary>
        Public Property MailInviataSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.MailInviataSocColumn), Me.dt760_001.MailInviataSocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.MailInviataSocColumn), value, Me.dt760_001.MailInviataSocColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataEnti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.MailInviataEntiColumn), Me.dt760_001.MailInviataEntiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.MailInviataEntiColumn), value, Me.dt760_001.MailInviataEntiColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataImpTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.MailInviataImpTelColumn), Me.dt760_001.MailInviataImpTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.MailInviataImpTelColumn), value, Me.dt760_001.MailInviataImpTelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The CNM flags sit in their own columns next to the first group of mail flags, so writing
        ''' one group does not update the other.
        ''' </summary>
        Public Property NonInviareMailCNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NonInviareMailCNMColumn), Me.dt760_001.NonInviareMailCNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.NonInviareMailCNMColumn), value, Me.dt760_001.NonInviareMailCNMColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataCNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.MailInviataCNMColumn), Me.dt760_001.MailInviataCNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.MailInviataCNMColumn), value, Me.dt760_001.MailInviataCNMColumn.ColumnName)
            End Set
        End Property

        Public Property MailInvImpTelCNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.MailInvImpTelCNMColumn), Me.dt760_001.MailInvImpTelCNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.MailInvImpTelCNMColumn), value, Me.dt760_001.MailInvImpTelCNMColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaInc() As String
            Get
                ' Setting CodAnaInc does not fill or clear CodFisInc, CognomeInc or the change
                ' date and time columns. Each of them has to be written through its own property.
                Return Me.GetFieldString(Me(Me.dt760_001.CodAnaIncColumn), Me.dt760_001.CodAnaIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodAnaIncColumn), value, Me.dt760_001.CodAnaIncColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarCarInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarCarIncColumn), Me.dt760_001.DatVarCarIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.DatVarCarIncColumn), value, Me.dt760_001.DatVarCarIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Times are stored as text next to their DatVar date columns, and the two are set
        ''' separately, so nothing here keeps a date and bridator time in step.
        ''' </summary>
        Public Property OraVarCarInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarCarIncColumn), Me.dt760_001.OraVarCarIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.OraVarCarIncColumn), value, Me.dt760_001.OraVarCarIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarAnaInc and OraVarAnaInc form a second date and time pair, stored in columns
        ''' separate from the DatVarCarInc pair and written independently of it.
        ''' </summary>
        Public Property DatVarAnaInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarAnaIncColumn), Me.dt760_001.DatVarAnaIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.DatVarAnaIncColumn), value, Me.dt760_001.DatVarAnaIncColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarAnaIncColumn), Me.dt760_001.OraVarAnaIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.OraVarAnaIncColumn), value, Me.dt760_001.OraVarAnaIncColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisIncColumn), Me.dt760_001.CodFisIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodFisIncColumn), value, Me.dt760_001.CodFisIncColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CognomeIncColumn), Me.dt760_001.CognomeIncColumn.ColumnName)
            End Get
            Set
                ' As with the other text accessors, the value goes to SetField with no trimming or
                ' length check made in this class.
                Me.SetField(Me(Me.dt760_001.CognomeIncColumn), value, Me.dt760_001.CognomeIncColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
