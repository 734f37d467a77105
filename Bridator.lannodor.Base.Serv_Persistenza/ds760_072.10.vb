' Adds typed Long accessors to the nested row class of the ds760_072 data set, one pair per column
' of the table reached through dt760_072. For each column, a read/write property reads through
' GetFieldlong and writes through SetField of DataRowBase. A read-only overload of the same name
' takes a Boolean and passes bolNegative to GetFieldlong as an extra argument. Each accessor looks
' up its column object on dt760_072 at call time and hands the row cell from Me.Item, together
' with that column's name, to the base class, keeping no state of its own. Totals such as
' SpeseTOT, AccSvalTOT and SinistriTOT are plain stored columns, so callers must set them after
' their parts.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
    
    Partial Public Class _760_072Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The parameterless form is the only writable accessor for this column. The getter returns
        ''' whatever GetFieldlong makes of the stored cell. The setter gives SetField the current
        ''' cell, the new Long and the column name, so the base class does the store.
        ''' </summary>
        Public Property AltreSpese() As Long
            Get
                ' The column object picks the cell and bridator ColumnName is passed alongside it. Both
                ' must name the same column, so if a column is renamed or copied, change them
                ' together.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.AltreSpeseColumn), Me.dt760_072.AltreSpeseColumn.ColumnName)
            End Get
            Set
                ' The cell goes to SetField as it stands before the write, next to value. This
                ' setter adds no range or sign check of its own, so a negative or zero Long
                ' reaches SetField unchanged.
                MyBase.SetField(Me.Item(Me.dt760_072.AltreSpeseColumn), value, Me.dt760_072.AltreSpeseColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloads AltreSpese by parameter count: AltreSpese resolves to the two-argument read
        ''' and AltreSpese(True) or AltreSpese(False) to this one. It is ReadOnly, so any assignment
        ''' must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property AltreSpese(ByVal bolNegative As Boolean) As Long
            Get
                ' Uses the same column object and name as the parameterless getter, so both forms
                ' read the same cell. Only the trailing bolNegative differs, and it is not
                ' interpreted here.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.AltreSpeseColumn), Me.dt760_072.AltreSpeseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SpeseRapp_c1 and SpeseRapp_c2 are separate stored columns. Setting one of them touches
        ''' neither the other nor SpeseTOT.
        ''' </summary>
        Public Property SpeseRapp_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpeseRapp_c1Column), Me.dt760_072.SpeseRapp_c1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.SpeseRapp_c1Column), value, Me.dt760_072.SpeseRapp_c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same cell as SpeseRapp_c1, with bolNegative forwarded as the third argument of
        ''' GetFieldlong. There is no setter, so this form is never a write path.
        ''' </summary>
        Public ReadOnly Property SpeseRapp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpeseRapp_c1Column), Me.dt760_072.SpeseRapp_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeseRapp_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpeseRapp_c2Column), Me.dt760_072.SpeseRapp_c2Column.ColumnName)
            End Get
            Set
                ' Both the column object and the column name come from SpeseRapp_c2Column. A
                ' setter copied for a new column has to replace both occurrences, just as the
                ' getter does.
                MyBase.SetField(Me.Item(Me.dt760_072.SpeseRapp_c2Column), value, Me.dt760_072.SpeseRapp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeseRapp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpeseRapp_c2Column), Me.dt760_072.SpeseRapp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The total is a stored column like any other. This getter returns what was last written
        ''' and does not add SpeseRapp_c1, SpeseRapp_c2 or AltreSpese. For example, after those are
        ''' set to 100, 200 and 50, SpeseTOT still reads bridator own cell, not 350, until the total is
        ''' set explicitly.
        ''' </summary>
        Public Property SpeseTOT() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpeseTOTColumn), Me.dt760_072.SpeseTOTColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.SpeseTOTColumn), value, Me.dt760_072.SpeseTOTColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged read of the total also uses SpeseTOTColumn, so it starts from the same
        ''' stored value as SpeseTOT rather than from a figure derived from the parts.
        ''' </summary>
        Public ReadOnly Property SpeseTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpeseTOTColumn), Me.dt760_072.SpeseTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' None of the other accessors here read or write the SpManutenzione cell, and it feeds no
        ''' total column through this class.
        ''' </summary>
        Public Property SpManutenzione() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpManutenzioneColumn), Me.dt760_072.SpManutenzioneColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.SpManutenzioneColumn), value, Me.dt760_072.SpManutenzioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpManutenzione(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpManutenzioneColumn), Me.dt760_072.SpManutenzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AltriAccSval, Art105_c1 and Art106_c2 are each written on their own. AccSvalTOT is also
        ''' a stored column and is not refreshed by any of these setters.
        ''' </summary>
        Public Property AltriAccSval() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.AltriAccSvalColumn), Me.dt760_072.AltriAccSvalColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.AltriAccSvalColumn), value, Me.dt760_072.AltriAccSvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriAccSval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.AltriAccSvalColumn), Me.dt760_072.AltriAccSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Art105_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.Art105_c1Column), Me.dt760_072.Art105_c1Column.ColumnName)
            End Get
            Set
                ' Only the Art105_c1 cell is passed. For example, setting it to 20 while
                ' AltriAccSval holds 10 leaves AccSvalTOT at whatever was last stored, not 30.
                MyBase.SetField(Me.Item(Me.dt760_072.Art105_c1Column), value, Me.dt760_072.Art105_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Art105_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.Art105_c1Column), Me.dt760_072.Art105_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Art106_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.Art106_c2Column), Me.dt760_072.Art106_c2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.Art106_c2Column), value, Me.dt760_072.Art106_c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flagged view of Art106_c2. Writes still go through the parameterless Art106_c2
        ''' setter.
        ''' </summary>
        Public ReadOnly Property Art106_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.Art106_c2Column), Me.dt760_072.Art106_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccSvalTOT() As Long
            Get
                ' Reads the stored total cell only. After AltriAccSval 10, Art105_c1 20 and
                ' Art106_c2 30, it returns 60 only if a caller has assigned 60 to AccSvalTOT.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.AccSvalTOTColumn), Me.dt760_072.AccSvalTOTColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.AccSvalTOTColumn), value, Me.dt760_072.AccSvalTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccSvalTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.AccSvalTOTColumn), Me.dt760_072.AccSvalTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SinistriAltro, SinistriC3 and Sinistri_c2 are independent stored columns, and
        ''' SinistriTOT does not follow them automatically.
        ''' </summary>
        Public Property SinistriAltro() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SinistriAltroColumn), Me.dt760_072.SinistriAltroColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.SinistriAltroColumn), value, Me.dt760_072.SinistriAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SinistriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SinistriAltroColumn), Me.dt760_072.SinistriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' There is no underscore before C3 in this name, unlike Sinistri_c2, and the column object
        ''' is named SinistriC3Column to match. Searches and renames must use the exact spelling.
        ''' </summary>
        Public Property SinistriC3() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SinistriC3Column), Me.dt760_072.SinistriC3Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.SinistriC3Column), value, Me.dt760_072.SinistriC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SinistriC3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SinistriC3Column), Me.dt760_072.SinistriC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sinistri_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.Sinistri_c2Column), Me.dt760_072.Sinistri_c2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.Sinistri_c2Column), value, Me.dt760_072.Sinistri_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Sinistri_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.Sinistri_c2Column), Me.dt760_072.Sinistri_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SinistriTOT() As Long
            Get
                ' Returns the stored total as last written. With SinistriAltro 5, SinistriC3 7 and
                ' Sinistri_c2 8, it reads 20 only after a caller sets SinistriTOT to 20.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SinistriTOTColumn), Me.dt760_072.SinistriTOTColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.SinistriTOTColumn), value, Me.dt760_072.SinistriTOTColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged total reads SinistriTOTColumn as well, so it never sums the three parts
        ''' either.
        ''' </summary>
        Public ReadOnly Property SinistriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SinistriTOTColumn), Me.dt760_072.SinistriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Follows the same read/write pattern against SpEccQuotaDedColumn, with no check on the
        ''' value written.
        ''' </summary>
        Public Property SpEccQuotaDed() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpEccQuotaDedColumn), Me.dt760_072.SpEccQuotaDedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.SpEccQuotaDedColumn), value, Me.dt760_072.SpEccQuotaDedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only. The Boolean is forwarded to GetFieldlong together with the SpEccQuotaDed cell
        ''' and its column name.
        ''' </summary>
        Public ReadOnly Property SpEccQuotaDed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.SpEccQuotaDedColumn), Me.dt760_072.SpEccQuotaDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A single stored Long, written and read as is through the base class.
        ''' </summary>
        Public Property DiffCambiAum() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DiffCambiAumColumn), Me.dt760_072.DiffCambiAumColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.DiffCambiAumColumn), value, Me.dt760_072.DiffCambiAumColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Resolved when DiffCambiAum is called with one Boolean argument. The read itself is
        ''' delegated entirely to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property DiffCambiAum(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DiffCambiAumColumn), Me.dt760_072.DiffCambiAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P_SedeMan() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.P_SedeManColumn), Me.dt760_072.P_SedeManColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.P_SedeManColumn), value, Me.dt760_072.P_SedeManColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of P_SedeMan. Like the other overloads, it reads the same cell as the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property P_SedeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.P_SedeManColumn), Me.dt760_072.P_SedeManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P_Rimanenza is a stored column on its own, and its setter changes no other cell.
        ''' </summary>
        Public Property P_Rimanenza() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.P_RimanenzaColumn), Me.dt760_072.P_RimanenzaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.P_RimanenzaColumn), value, Me.dt760_072.P_RimanenzaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload, so code that needs to change P_Rimanenza must call the parameterless
        ''' setter.
        ''' </summary>
        Public ReadOnly Property P_Rimanenza(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.P_RimanenzaColumn), Me.dt760_072.P_RimanenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Stored Long for P_Opere, passed to and from the base class with its column name.
        ''' </summary>
        Public Property P_Opere() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.P_OpereColumn), Me.dt760_072.P_OpereColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.P_OpereColumn), value, Me.dt760_072.P_OpereColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same cell as P_Opere, with bolNegative added as the third argument of GetFieldlong.
        ''' </summary>
        Public ReadOnly Property P_Opere(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.P_OpereColumn), Me.dt760_072.P_OpereColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P_Sede and P_SedeMan are separate columns. Writing one through bridator setter passes only
        ''' that column to SetField, so each must be set on bridator own.
        ''' </summary>
        Public Property P_Sede() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.P_SedeColumn), Me.dt760_072.P_SedeColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt760_072.P_SedeColumn), value, Me.dt760_072.P_SedeColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reads P_SedeColumn, not P_SedeManColumn. The flag changes only what GetFieldlong
        ''' receives, not which cell is read.
        ''' </summary>
        Public ReadOnly Property P_Sede(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.P_SedeColumn), Me.dt760_072.P_SedeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
