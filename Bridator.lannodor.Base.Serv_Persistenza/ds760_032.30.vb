Option Explicit On
Option Strict Off

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase


Partial Public Class _760_032Row
    Inherits DataRowBase


    ''' <summary>
    ''' bolNegative reaches only the getter. The setter stores Value exactly as passed, so a value
    ''' read with True and then written back stays as read; nothing in this property turns it back.
    ''' Callers that omit the argument get the default False.
    ''' </summary>
    Public Property ImpSos20_Q93_4(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            ' The column object picks the cell in this row, and bridator ColumnName is passed to the
            ' helper separately. When this pattern is copied for a new field, keep both references
            ' pointing at one column.
            Return GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93_4Column), _
                    Me.dt760_032.ImpSos20_Q93_4Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            ' The column object and the column name here must name the same column as the getter
            ' above. If they don't, reads and writes of this property land on different fields.
            SetField(Me(Me.dt760_032.ImpSos20_Q93_4Column), _
                     Value, _
                     Me.dt760_032.ImpSos20_Q93_4Column.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as ImpSos20_Q93_4 above. The getter returns whatever GetFieldDec produces from
    ''' the current cell, and the setter hands the cell, the new Decimal and the column name to
    ''' SetField. Because the parameter is Optional, callers can write row.ImpSosQ58IIRata or
    ''' row.ImpSosQ58IIRata(True). Both forms reach the same column, and an assignment always uses
    ''' the default False.
    ''' </summary>
    Public Property ImpSosQ58IIRata(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            ' The getter passes its arguments as cell value, column name, flag. The setters use a
            ' different order: cell value, new value, column name. Copying a call from one
            ' accessor into the other would therefore put the name where a value is expected.
            Return GetFieldDec(Me(Me.dt760_032.ImpSosQ58IIRataColumn), _
                    Me.dt760_032.ImpSosQ58IIRataColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            ' Me(column) is the DataRow indexer taking a DataColumn. SetField gets the cell's
            ' current content as well as the new Value, and anything it does with that old content
            ' happens inside SetField.
            SetField(Me(Me.dt760_032.ImpSosQ58IIRataColumn), _
                     Value, _
                     Me.dt760_032.ImpSosQ58IIRataColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' ImpSosQ58IRata_2 and ImpSosQ58IIRata are separate members with separate ...Column objects.
    ''' Because both exist, mixing up their names still compiles and silently reads or writes the
    ''' other field.
    ''' </summary>
    Public Property ImpSosQ58IRata_2(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.ImpSosQ58IRata_2Column), _
                    Me.dt760_032.ImpSosQ58IRata_2Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            ' As in every setter here, the bolNegative argument is ignored, so
            ' row.ImpSosQ58IRata_2(True) = x stores x unchanged.
            SetField(Me(Me.dt760_032.ImpSosQ58IRata_2Column), _
                     Value, _
                     Me.dt760_032.ImpSosQ58IRata_2Column.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' The Q60 pair repeats the Q58 pair line for line. When adding another pair, each accessor
    ''' needs the matching ...Column member in both of its references.
    ''' </summary>
    Public Property ImpSosQ60IIRata(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.ImpSosQ60IIRataColumn), _
                    Me.dt760_032.ImpSosQ60IIRataColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.ImpSosQ60IIRataColumn), _
                     Value, _
                     Me.dt760_032.ImpSosQ60IIRataColumn.ColumnName)            
        End Set
    End Property

    Public Property ImpSosQ60IRata_2(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            ' Each accessor evaluates Me.dt760_032 twice, once for the cell and once for the name.
            ' Both references must resolve to the same column object.
            Return GetFieldDec(Me(Me.dt760_032.ImpSosQ60IRata_2Column), _
                    Me.dt760_032.ImpSosQ60IRata_2Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.ImpSosQ60IRata_2Column), _
                     Value, _
                     Me.dt760_032.ImpSosQ60IRata_2Column.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' Under Option Strict Off, assigning an Integer or a Double to this Decimal property compiles,
    ''' and the value is converted before the setter runs. For example, row.ImpSosT105_1 = 5 arrives
    ''' as 5D.
    ''' </summary>
    Public Property ImpSosT105_1(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.ImpSosT105_1Column), _
                    Me.dt760_032.ImpSosT105_1Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.ImpSosT105_1Column), _
                     Value, _
                     Me.dt760_032.ImpSosT105_1Column.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' A value read with bolNegative True and written back is passed through GetFieldDec on the way
    ''' out but stored as given on the way in.
    ''' </summary>
    Public Property ImpSosMRataI_2_2(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.ImpSosMRataI_2_2Column), _
                    Me.dt760_032.ImpSosMRataI_2_2Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.ImpSosMRataI_2_2Column), _
                     Value, _
                     Me.dt760_032.ImpSosMRataI_2_2Column.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' The I_Ac1 and I_Ac2 properties form matching pairs. Each of the four maps to its own column,
    ''' and no code in this class links their values, so keeping them consistent falls to the
    ''' callers.
    ''' </summary>
    Public Property I_Ac1IrpegSto(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.I_Ac1IrpegStoColumn), _
                    Me.dt760_032.I_Ac1IrpegStoColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.I_Ac1IrpegStoColumn), _
                     Value, _
                     Me.dt760_032.I_Ac1IrpegStoColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' This property follows the same Decimal pattern as I_Ac1IrpegSto, differing only in the
    ''' column used.
    ''' </summary>
    Public Property I_Ac1IrapSto(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.I_Ac1IrapStoColumn), _
                    Me.dt760_032.I_Ac1IrapStoColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.I_Ac1IrapStoColumn), _
                     Value, _
                     Me.dt760_032.I_Ac1IrapStoColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' This is the Ac2 counterpart of I_Ac1IrpegSto and uses a column of its own.
    ''' </summary>
    Public Property I_Ac2IrpegSto(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.I_Ac2IrpegStoColumn), _
                    Me.dt760_032.I_Ac2IrpegStoColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.I_Ac2IrpegStoColumn), _
                     Value, _
                     Me.dt760_032.I_Ac2IrpegStoColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' This is the Ac2 counterpart of I_Ac1IrapSto and uses a column of its own.
    ''' </summary>
    Public Property I_Ac2IrapSto(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.I_Ac2IrapStoColumn), _
                    Me.dt760_032.I_Ac2IrapStoColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.I_Ac2IrapStoColumn), _
                     Value, _
                     Me.dt760_032.I_Ac2IrapStoColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' The IVAFEE and IVIEE fields are typed as Long, so they hold whole numbers only. The getter
    ''' uses GetFieldlong and the setter takes a Long to match. Changing the type of one of these
    ''' means changing both accessors together.
    ''' </summary>
    Public Property IVAFEE_DI(Optional ByVal bolNegative As Boolean = False) As Long
        Get
            ' GetFieldlong is the Long counterpart of GetFieldDec and takes the same three
            ' arguments in the same order.
            Return GetFieldlong(Me(Me.dt760_032.IVAFEE_DIColumn), _
                    Me.dt760_032.IVAFEE_DIColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Long)
            ' With Option Strict Off, a Decimal assigned to a Long property is converted
            ' implicitly with banker's rounding. For example, 2.5 becomes 2, 3.5 becomes 4 and 2.6
            ' becomes 3. A value outside the Long range throws OverflowException before SetField
            ' is called.
            SetField(Me(Me.dt760_032.IVAFEE_DIColumn), _
                     Value, _
                     Me.dt760_032.IVAFEE_DIColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' The same Long pattern applies here, but the column is IVAFEE_SaldoVersatoColumn rather than
    ''' IVAFEE_DIColumn.
    ''' </summary>
    Public Property IVAFEE_SaldoVersato(Optional ByVal bolNegative As Boolean = False) As Long
        Get
            Return GetFieldlong(Me(Me.dt760_032.IVAFEE_SaldoVersatoColumn), _
                    Me.dt760_032.IVAFEE_SaldoVersatoColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt760_032.IVAFEE_SaldoVersatoColumn), _
                     Value, _
                     Me.dt760_032.IVAFEE_SaldoVersatoColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' The IVIEE pair mirrors the IVAFEE pair. Each property reads and writes only its own column.
    ''' </summary>
    Public Property IVIEE_DI(Optional ByVal bolNegative As Boolean = False) As Long
        Get
            Return GetFieldlong(Me(Me.dt760_032.IVIEE_DIColumn), _
                    Me.dt760_032.IVIEE_DIColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt760_032.IVIEE_DIColumn), _
                     Value, _
                     Me.dt760_032.IVIEE_DIColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' This is the last of the four Long properties. The Decimal pattern resumes after it.
    ''' </summary>
    Public Property IVIEE_SaldoVersato(Optional ByVal bolNegative As Boolean = False) As Long
        Get
            Return GetFieldlong(Me(Me.dt760_032.IVIEE_SaldoVersatoColumn), _
                    Me.dt760_032.IVIEE_SaldoVersatoColumn.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt760_032.IVIEE_SaldoVersatoColumn), _
                     Value, _
                     Me.dt760_032.IVIEE_SaldoVersatoColumn.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' Although it follows the Long properties, this one is declared Decimal and uses GetFieldDec.
    ''' The helper pair for each property follows that property's declared type, not its position in
    ''' the class.
    ''' </summary>
    Public Property ImpSosT107_1(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.ImpSosT107_1Column), _
                    Me.dt760_032.ImpSosT107_1Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.ImpSosT107_1Column), _
                     Value, _
                     Me.dt760_032.ImpSosT107_1Column.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' Filler01 is read and written like every other Decimal field, through the same helpers and
    ''' the same argument order.
    ''' </summary>
    Public Property Filler01(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.Filler01Column), _
                    Me.dt760_032.Filler01Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.Filler01Column), _
                     Value, _
                     Me.dt760_032.Filler01Column.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' The ImpSos22 properties follow the ImpSos20 pattern at the top of the class.
    ''' </summary>
    Public Property ImpSos22_Q09_2(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_2Column), _
                    Me.dt760_032.ImpSos22_Q09_2Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.ImpSos22_Q09_2Column), _
                     Value, _
                     Me.dt760_032.ImpSos22_Q09_2Column.ColumnName)            
        End Set
    End Property

    ''' <summary>
    ''' This property follows the same pattern as ImpSos22_Q09_2, but the cell and the name both
    ''' come from ImpSos22_Q14_2Column.
    ''' </summary>
    Public Property ImpSos22_Q14_2(Optional ByVal bolNegative As Boolean = False) As Decimal
        Get
            Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_2Column), _
                    Me.dt760_032.ImpSos22_Q14_2Column.ColumnName, _
                    bolNegative)            
        End Get
        Set(ByVal Value As Decimal)
            SetField(Me(Me.dt760_032.ImpSos22_Q14_2Column), _
                     Value, _
                     Me.dt760_032.ImpSos22_Q14_2Column.ColumnName)            
        End Set
    End Property

End Class

End Class
