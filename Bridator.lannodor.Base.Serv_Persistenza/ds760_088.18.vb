' Adds typed accessors to the row class of the ds760_088 data set, each one mapping a property
' onto one column of the table held in dt760_088. Reads go through GetFieldString or
' GetFieldShort, and writes go through SetField, so any conversion, null handling or change
' tracking is done by the inherited DataRowBase helpers rather than here. Every helper call
' receives the current cell value, fetched by the row's column indexer, together with that
' column's name. Only ConsideraVersato checks its input before writing; a value other than 0 or 1
' is reported in a message box and the cell is left untouched. Option Strict Off allows implicit
' narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data

Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each accessor passes both the cell value and bridator column's name to the base-class
        ''' helpers. Renaming a column in the table therefore changes the name those helpers
        ''' receive.
        ''' </summary>
        Public Property OraVarImpCaFi() As String
            Get
                ' The getter reads the cell through the DataRow indexer keyed by the column object
                ' rather than by position, so it does not depend on column order. The String it
                ' returns is whatever GetFieldString makes of that raw Object.
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarImpCaFiColumn), Me.dt760_088.OraVarImpCaFiColumn.ColumnName)
            End Get
            Set
                ' The setter hands SetField the cell's current content as well as the new value
                ' and the column name. What gets stored is decided inside SetField, and no check
                ' is done here, unlike in ConsideraVersato.
                Me.SetField(Me(Me.dt760_088.OraVarImpCaFiColumn), value, Me.dt760_088.OraVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The ChkLst_ImpCaFi Yes, No and UnNec properties are three separate String columns.
        ''' Nothing in this class keeps them consistent with one another, so setting one leaves the
        ''' other two as they were.
        ''' </summary>
        Public Property ChkLst_ImpCaFiYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpCaFiYesColumn), Me.dt760_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ImpCaFiYesColumn), value, Me.dt760_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCaFiNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpCaFiNoColumn), Me.dt760_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ImpCaFiNoColumn), value, Me.dt760_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCaFiUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpCaFiUnNecColumn), Me.dt760_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ImpCaFiUnNecColumn), value, Me.dt760_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ImpCasFiscEseguito follows the same String pattern, and its content is not validated
        ''' here.
        ''' </summary>
        Public Property ImpCasFiscEseguito() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ImpCasFiscEseguitoColumn), Me.dt760_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ImpCasFiscEseguitoColumn), value, Me.dt760_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatPresDich is exposed as a String rather than a date, so this class does no date
        ''' parsing or format checking on it.
        ''' </summary>
        Public Property DatPresDich() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatPresDichColumn), Me.dt760_088.DatPresDichColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatPresDichColumn), value, Me.dt760_088.DatPresDichColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The _IRAP variant is a distinct column with its own accessor, and writing one of the
        ''' pair never touches the other.
        ''' </summary>
        Public Property DatPresDich_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatPresDich_IRAPColumn), Me.dt760_088.DatPresDich_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatPresDich_IRAPColumn), value, Me.dt760_088.DatPresDich_IRAPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From here the StatoMessaggi properties are typed Short. The getter relies on
        ''' GetFieldShort to turn the stored Object into a Short, and the setter passes the Short to
        ''' the same SetField that the String properties use.
        ''' </summary>
        Public Property StatoMessaggiNF() As Short
            Get
                ' A Short ranges from -32768 to 32767, and this getter adds no range or null check
                ' of its own beyond what GetFieldShort does.
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiNFColumn), Me.dt760_088.StatoMessaggiNFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiNFColumn), value, Me.dt760_088.StatoMessaggiNFColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiNX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiNXColumn), Me.dt760_088.StatoMessaggiNXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiNXColumn), value, Me.dt760_088.StatoMessaggiNXColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiNR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiNRColumn), Me.dt760_088.StatoMessaggiNRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiNRColumn), value, Me.dt760_088.StatoMessaggiNRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiNE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiNEColumn), Me.dt760_088.StatoMessaggiNEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiNEColumn), value, Me.dt760_088.StatoMessaggiNEColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiNC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiNCColumn), Me.dt760_088.StatoMessaggiNCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiNCColumn), value, Me.dt760_088.StatoMessaggiNCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The C group (CC, CN, CK, CS) and the M group below use the same accessor shape as the N
        ''' group, each mapped to its own column.
        ''' </summary>
        Public Property StatoMessaggiCC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiCCColumn), Me.dt760_088.StatoMessaggiCCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiCCColumn), value, Me.dt760_088.StatoMessaggiCCColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiCN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiCNColumn), Me.dt760_088.StatoMessaggiCNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiCNColumn), value, Me.dt760_088.StatoMessaggiCNColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiCK() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiCKColumn), Me.dt760_088.StatoMessaggiCKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiCKColumn), value, Me.dt760_088.StatoMessaggiCKColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiCS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiCSColumn), Me.dt760_088.StatoMessaggiCSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiCSColumn), value, Me.dt760_088.StatoMessaggiCSColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiMF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiMFColumn), Me.dt760_088.StatoMessaggiMFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiMFColumn), value, Me.dt760_088.StatoMessaggiMFColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiMX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiMXColumn), Me.dt760_088.StatoMessaggiMXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiMXColumn), value, Me.dt760_088.StatoMessaggiMXColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiMR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiMRColumn), Me.dt760_088.StatoMessaggiMRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiMRColumn), value, Me.dt760_088.StatoMessaggiMRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiME() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiMEColumn), Me.dt760_088.StatoMessaggiMEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiMEColumn), value, Me.dt760_088.StatoMessaggiMEColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiMC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiMCColumn), Me.dt760_088.StatoMessaggiMCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiMCColumn), value, Me.dt760_088.StatoMessaggiMCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' StatoMessaggiINTCORR is the last of fifteen Short state columns. Unlike
        ''' ConsideraVersato, none of them restricts the values a caller may set.
        ''' </summary>
        Public Property StatoMessaggiINTCORR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiINTCORRColumn), Me.dt760_088.StatoMessaggiINTCORRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiINTCORRColumn), value, Me.dt760_088.StatoMessaggiINTCORRColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompIntCorr, S_RichIntCorr and the two E_ properties after them are four independent
        ''' String columns. This class does not tie them to StatoMessaggiINTCORR in any way.
        ''' </summary>
        Public Property S_CompIntCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompIntCorrColumn), Me.dt760_088.S_CompIntCorrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompIntCorrColumn), value, Me.dt760_088.S_CompIntCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichIntCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichIntCorrColumn), Me.dt760_088.S_RichIntCorrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichIntCorrColumn), value, Me.dt760_088.S_RichIntCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIntCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIntCorrColumn), Me.dt760_088.E_CompIntCorrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIntCorrColumn), value, Me.dt760_088.E_CompIntCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichIntCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichIntCorrColumn), Me.dt760_088.E_RichIntCorrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichIntCorrColumn), value, Me.dt760_088.E_RichIntCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Property ConsideraVersato() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.ConsideraVersatoColumn), Me.dt760_088.ConsideraVersatoColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on the decimal text of the Short, not a split on
                ' the bar. For 0 the text is "0" and for 1 it is "1", and both are found. For 2
                ' the text is "2" and for -1 it is "-1", and neither is found. A Short's text
                ' never contains a bar, so only 0 and 1 get through.
                If Not "0|1".Contains( value.ToString()) Then
                    ' MsgBox from Microsoft.VisualBasic waits for the user to close the dialog
                    ' before the setter continues.
                    MsgBox(String.Format( "Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella 760_088", value.ToString()))
                    ' Returning here keeps the previous cell value and raises no exception. A
                    ' caller that assigns 5 therefore sees no error and reads back the old value
                    ' afterwards.
                    Return
                End If
                ' This line is reached only for 0 or 1, and the write then goes through SetField
                ' exactly as in the other setters.
                Me.SetField(Me(Me.dt760_088.ConsideraVersatoColumn), value, Me.dt760_088.ConsideraVersatoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DataAcc and DataAcc_IRAP mirror the DatPresDich pair: two String columns with no date
        ''' parsing in this class.
        ''' </summary>
        Public Property DataAcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DataAccColumn), Me.dt760_088.DataAccColumn.ColumnName)
            End Get
            Set
                ' As in every setter except ConsideraVersato, the incoming string is passed to
                ' SetField without any check.
                Me.SetField(Me(Me.dt760_088.DataAccColumn), value, Me.dt760_088.DataAccColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataAcc_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DataAcc_IRAPColumn), Me.dt760_088.DataAcc_IRAPColumn.ColumnName)
            End Get
            Set
                ' Each accessor names its column object twice, once to fetch the cell and once for
                ' ColumnName. When copying this pattern, both references must point at the same
                ' column, or the helpers receive a value and a name that do not match.
                Me.SetField(Me(Me.dt760_088.DataAcc_IRAPColumn), value, Me.dt760_088.DataAcc_IRAPColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
