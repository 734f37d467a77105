' Gives typed Long access to the amount columns of a _760_140Row. Each amount is read through
' GetFieldlong, which receives the row's current cell value, the column name and a bolNegative
' flag. Each is written through SetField, which receives the cell, the new value and the column
' name. The column objects come from Me.dt760_140, so the table behind that member must define
' every column named here. The only state involved is the row's own cells, and no accessor calls
' another, so they can be used in any order.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_140Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

            ''' <summary>
            ''' The flag is handed unchanged to GetFieldlong as its third argument; what it changes
            ''' in the result is decided there, not in this class.
            ''' </summary>
            Public ReadOnly Property PN9_E_QuoRG(ByVal bolNegative As Boolean) As Long
                Get
                    ' Me(column) indexes the row by its DataColumn object, so the current cell
                    ' value is passed, while ColumnName is passed separately as text for
                    ' GetFieldlong to use.
                    Return GetFieldlong(Me(Me.dt760_140.PN9_E_QuoRGColumn), Me.dt760_140.PN9_E_QuoRGColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' Plain Long view of the PN9_E_QuoRL column. Reading it gives the same result as
            ''' PN9_E_QuoRL(False), since both call GetFieldlong with identical arguments apart from
            ''' that flag.
            ''' </summary>
            Public Property PN9_E_QuoRL As Long
                Get
                    ' False is fixed here, so callers that need the other flag setting must use
                    ' the read-only overload below.
                    Return GetFieldlong(Me(Me.dt760_140.PN9_E_QuoRLColumn), Me.dt760_140.PN9_E_QuoRLColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    ' The write goes through SetField rather than assigning Me(column) directly,
                    ' so whatever SetField does with the cell and column name applies to every
                    ' setter here alike.
                    SetField(Me(Me.dt760_140.PN9_E_QuoRLColumn), value, Me.dt760_140.PN9_E_QuoRLColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' VB allows this overload beside the parameterless property because the signatures
            ''' differ. A call such as row.PN9_E_QuoRL(True) resolves here, while row.PN9_E_QuoRL
            ''' resolves to the read/write version.
            ''' </summary>
            Public ReadOnly Property PN9_E_QuoRL(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN9_E_QuoRLColumn), Me.dt760_140.PN9_E_QuoRLColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' Same pattern for PN9_E_QuoAltriImp: the setter writes only the
            ''' PN9_E_QuoAltriImpColumn cell, and the getter reads it back through GetFieldlong with
            ''' the flag False.
            ''' </summary>
            Public Property PN9_E_QuoAltriImp As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN9_E_QuoAltriImpColumn), Me.dt760_140.PN9_E_QuoAltriImpColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN9_E_QuoAltriImpColumn), value, Me.dt760_140.PN9_E_QuoAltriImpColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Passing bolNegative as False returns exactly what the plain PN9_E_QuoAltriImp getter
            ''' returns.
            ''' </summary>
            Public ReadOnly Property PN9_E_QuoAltriImp(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN9_E_QuoAltriImpColumn), Me.dt760_140.PN9_E_QuoAltriImpColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' The PN10 amounts follow the same pair pattern. Each is bound to bridator own column, and
            ''' none is computed from another in this class.
            ''' </summary>
            Public Property PN10_E_daRF As Long
                Get
                    ' The cell value and the column name both come from PN10_E_daRFColumn. If an
                    ' edit took them from different columns, the name given to GetFieldlong would
                    ' no longer describe the value it receives.
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRFColumn), Me.dt760_140.PN10_E_daRFColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    ' The Long is passed straight to SetField with no range or sign check here, so
                    ' a negative value reaches SetField as given.
                    SetField(Me(Me.dt760_140.PN10_E_daRFColumn), value, Me.dt760_140.PN10_E_daRFColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' This overload is chosen when a Boolean argument is supplied. True and False both
            ''' read the same PN10_E_daRFColumn cell; only the third GetFieldlong argument changes.
            ''' </summary>
            Public ReadOnly Property PN10_E_daRF(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRFColumn), Me.dt760_140.PN10_E_daRFColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN10_E_daRG pair, bound to PN10_E_daRGColumn. Renaming that column property in the
            ''' table class means updating all four references inside this pair.
            ''' </summary>
            Public Property PN10_E_daRG As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRGColumn), Me.dt760_140.PN10_E_daRGColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN10_E_daRGColumn), value, Me.dt760_140.PN10_E_daRGColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Read-only counterpart of PN10_E_daRG taking the flag: row.PN10_E_daRG(False) and
            ''' row.PN10_E_daRG yield the same Long.
            ''' </summary>
            Public ReadOnly Property PN10_E_daRG(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRGColumn), Me.dt760_140.PN10_E_daRGColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN10_E_daRL pair. Assigning row.PN10_E_daRL = 0 hands zero to SetField. Reading it
            ''' back with the plain getter passes that cell to GetFieldlong with the flag False.
            ''' </summary>
            Public Property PN10_E_daRL As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRLColumn), Me.dt760_140.PN10_E_daRLColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN10_E_daRLColumn), value, Me.dt760_140.PN10_E_daRLColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN10_E_daRL(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRLColumn), Me.dt760_140.PN10_E_daRLColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN10_E_daRH pair, with the same delegation: the getter goes to GetFieldlong and the
            ''' setter to SetField, both keyed on PN10_E_daRHColumn.
            ''' </summary>
            Public Property PN10_E_daRH As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRHColumn), Me.dt760_140.PN10_E_daRHColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN10_E_daRHColumn), value, Me.dt760_140.PN10_E_daRHColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN10_E_daRH(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRHColumn), Me.dt760_140.PN10_E_daRHColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN10_E_daRX pair. Like the others, it keeps no copy of the value in a field, so each
            ''' read goes back to the row cell and sees the latest write made through SetField.
            ''' </summary>
            Public Property PN10_E_daRX As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRXColumn), Me.dt760_140.PN10_E_daRXColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN10_E_daRXColumn), value, Me.dt760_140.PN10_E_daRXColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN10_E_daRX(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_daRXColumn), Me.dt760_140.PN10_E_daRXColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN10_E_AltreEcc pair, the last of the PN10 group; the setter and both getters share
            ''' PN10_E_AltreEccColumn.
            ''' </summary>
            Public Property PN10_E_AltreEcc As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_AltreEccColumn), Me.dt760_140.PN10_E_AltreEccColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN10_E_AltreEccColumn), value, Me.dt760_140.PN10_E_AltreEccColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Flag overload for PN10_E_AltreEcc. It has only a Get, so it cannot be the target of
            ''' an assignment; writes must use the parameterless property.
            ''' </summary>
            Public ReadOnly Property PN10_E_AltreEcc(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN10_E_AltreEccColumn), Me.dt760_140.PN10_E_AltreEccColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' The _Ires amounts below follow the same pair pattern. Each writes only bridator own
            ''' column, so changing one leaves every other amount in the row as it was.
            ''' </summary>
            Public Property PN1_S_daRF63_Ires As Long
                Get
                    ' The plain getter fixes bolNegative at False, like every other read/write
                    ' property in the class.
                    Return GetFieldlong(Me(Me.dt760_140.PN1_S_daRF63_IresColumn), Me.dt760_140.PN1_S_daRF63_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    ' PN1_S_daRF63_Ires and PN1_S_daRF66_Ires write two distinct columns.
                    ' Assigning 5 to one leaves the other at its earlier value.
                    SetField(Me(Me.dt760_140.PN1_S_daRF63_IresColumn), value, Me.dt760_140.PN1_S_daRF63_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1_S_daRF63_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1_S_daRF63_IresColumn), Me.dt760_140.PN1_S_daRF63_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property PN1_S_daRF66_Ires As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1_S_daRF66_IresColumn), Me.dt760_140.PN1_S_daRF66_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN1_S_daRF66_IresColumn), value, Me.dt760_140.PN1_S_daRF66_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1_S_daRF66_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1_S_daRF66_IresColumn), Me.dt760_140.PN1_S_daRF66_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN1_S_daRN1_Ires and PN1_S_daRN6_Ires below are likewise separate columns with
            ''' identical accessor code.
            ''' </summary>
            Public Property PN1_S_daRN1_Ires As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1_S_daRN1_IresColumn), Me.dt760_140.PN1_S_daRN1_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN1_S_daRN1_IresColumn), value, Me.dt760_140.PN1_S_daRN1_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1_S_daRN1_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1_S_daRN1_IresColumn), Me.dt760_140.PN1_S_daRN1_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' The column name passed to GetFieldlong and SetField is read from ColumnName at run
            ''' time, so no literal column names appear in this file.
            ''' </summary>
            Public Property PN1_S_daRN6_Ires As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1_S_daRN6_IresColumn), Me.dt760_140.PN1_S_daRN6_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN1_S_daRN6_IresColumn), value, Me.dt760_140.PN1_S_daRN6_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1_S_daRN6_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1_S_daRN6_IresColumn), Me.dt760_140.PN1_S_daRN6_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN1DivMan_Ires and PN1Div_Ires are two separate columns. Neither property reads or
            ''' updates the other, so any relation between them is up to the callers.
            ''' </summary>
            Public Property PN1DivMan_Ires As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1DivMan_IresColumn), Me.dt760_140.PN1DivMan_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN1DivMan_IresColumn), value, Me.dt760_140.PN1DivMan_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1DivMan_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1DivMan_IresColumn), Me.dt760_140.PN1DivMan_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' Flag-free getter for PN1Div_Ires, equivalent to PN1Div_Ires(False).
            ''' </summary>
            Public Property PN1Div_Ires As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1Div_IresColumn), Me.dt760_140.PN1Div_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN1Div_IresColumn), value, Me.dt760_140.PN1Div_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1Div_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1Div_IresColumn), Me.dt760_140.PN1Div_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN1LeggeMan_Ires and PN1Legge_Ires pair up in the same way as the Div pair above:
            ''' separate columns with no link made between them here.
            ''' </summary>
            Public Property PN1LeggeMan_Ires As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1LeggeMan_IresColumn), Me.dt760_140.PN1LeggeMan_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN1LeggeMan_IresColumn), value, Me.dt760_140.PN1LeggeMan_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1LeggeMan_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1LeggeMan_IresColumn), Me.dt760_140.PN1LeggeMan_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property PN1Legge_Ires As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1Legge_IresColumn), Me.dt760_140.PN1Legge_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN1Legge_IresColumn), value, Me.dt760_140.PN1Legge_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1Legge_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1Legge_IresColumn), Me.dt760_140.PN1Legge_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN1Lib_Ires pair, with the same delegation to GetFieldlong and SetField over
            ''' PN1Lib_IresColumn.
            ''' </summary>
            Public Property PN1Lib_Ires As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1Lib_IresColumn), Me.dt760_140.PN1Lib_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    SetField(Me(Me.dt760_140.PN1Lib_IresColumn), value, Me.dt760_140.PN1Lib_IresColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property PN1Lib_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1Lib_IresColumn), Me.dt760_140.PN1Lib_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' PN1_Ires is stored in bridator own column and is not computed from the other PN1 amounts
            ''' in this class. Setting those leaves this value unchanged until it is written
            ''' directly.
            ''' </summary>
            Public Property PN1_Ires As Long
                Get
                    ' For example, after PN1Div_Ires = 10 and PN1Lib_Ires = 20, this getter still
                    ' returns whatever the PN1_IresColumn cell held before, because it reads that
                    ' cell alone.
                    Return GetFieldlong(Me(Me.dt760_140.PN1_IresColumn), Me.dt760_140.PN1_IresColumn.ColumnName, False)
                End Get
                Set(value As Long)
                    ' Same SetField call shape as every setter in the class: the cell, then the
                    ' new value, then the column name.
                    SetField(Me(Me.dt760_140.PN1_IresColumn), value, Me.dt760_140.PN1_IresColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Flag overload for PN1_Ires. Like the rest, it differs from the plain getter only in
            ''' passing bolNegative through to GetFieldlong.
            ''' </summary>
            Public ReadOnly Property PN1_Ires(ByVal bolNegative As Boolean) As Long
                Get
                    Return GetFieldlong(Me(Me.dt760_140.PN1_IresColumn), Me.dt760_140.PN1_IresColumn.ColumnName, bolNegative)
                End Get
            End Property

    End Class

End Class
