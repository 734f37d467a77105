' Provides typed accessors for rows of the IVA_088 table in the dsTraIva_Dichiarazione dataset.
' The row exposes a block of Int16 status fields, followed by string fields for change dates and
' times, two three-way checklists, and RichQ. Each getter reads the cell through Me(column) and
' passes it, along with that column's name, to GetFieldShort or GetFieldString from DataRowBase.
' Each setter passes the new value, the same cell and the same name to SetField. Every column
' object is taken from dtIVA_088, so that reference must be set before any property is used. No
' accessor touches a column other than its own, so callers must keep paired or grouped fields
' consistent.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

#Region "Classe _IVA_088Row"

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

#Region "Colonna StatoMessaggiVB"

        ''' <summary>
        ''' Each Int16 property from here through StatoMessaggiD follows the same pattern. The
        ''' getter and setter each take one column object from dtIVA_088 and the ColumnName of that
        ''' same column. When adding a similar property, change both references together, or the
        ''' helpers will receive one column's cell with another column's name.
        ''' </summary>
        Public Property StatoMessaggiVB() As Int16
            Get
                ' Me(column) yields the raw cell as Object, and GetFieldShort turns it into the
                ' Int16 returned here. Whatever GetFieldShort does with an empty or DBNull cell
                ' decides what a freshly added row reports.
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVBColumn), dtIVA_088.StatoMessaggiVBColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The value goes to SetField unchanged, and this setter does no range or code
                ' check of its own. Any Int16 from -32768 to 32767 is passed through, and
                ' validation, if any, is left to SetField or the table's constraints.
                SetField(Me(dtIVA_088.StatoMessaggiVBColumn), value, dtIVA_088.StatoMessaggiVBColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVB

#Region "Colonna StatoMessaggiVC"

        ''' <summary>
        ''' Same read and write path as StatoMessaggiVB, but on its own column, so changing one
        ''' status never alters another.
        ''' </summary>
        Public Property StatoMessaggiVC() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVCColumn), dtIVA_088.StatoMessaggiVCColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVCColumn), value, dtIVA_088.StatoMessaggiVCColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVC

#Region "Colonna StatoMessaggiVD"

        ''' <summary>
        ''' Independent Int16 status column. Setting it leaves every other StatoMessaggi value as it
        ''' was.
        ''' </summary>
        Public Property StatoMessaggiVD() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVDColumn), dtIVA_088.StatoMessaggiVDColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVDColumn), value, dtIVA_088.StatoMessaggiVDColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVD

#Region "Colonna StatoMessaggiVE"

        ''' <summary>
        ''' Same GetFieldShort and SetField pairing as the other status properties, bound only to
        ''' the StatoMessaggiVE column.
        ''' </summary>
        Public Property StatoMessaggiVE() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVEColumn), dtIVA_088.StatoMessaggiVEColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVEColumn), value, dtIVA_088.StatoMessaggiVEColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVE

#Region "Colonna StatoMessaggiVF"

        ''' <summary>
        ''' Independent Int16 status column, read and written exactly like the properties above it.
        ''' </summary>
        Public Property StatoMessaggiVF() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVFColumn), dtIVA_088.StatoMessaggiVFColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVFColumn), value, dtIVA_088.StatoMessaggiVFColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVF

#Region "Colonna StatoMessaggiVG"

        ''' <summary>
        ''' Uses the same accessor pattern, bound to the StatoMessaggiVG column alone.
        ''' </summary>
        Public Property StatoMessaggiVG() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVGColumn), dtIVA_088.StatoMessaggiVGColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVGColumn), value, dtIVA_088.StatoMessaggiVGColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVG

#Region "Colonna StatoMessaggiVH"

        ''' <summary>
        ''' Independent Int16 status column. Like the others, it has no setter logic beyond
        ''' SetField.
        ''' </summary>
        Public Property StatoMessaggiVH() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVHColumn), dtIVA_088.StatoMessaggiVHColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVHColumn), value, dtIVA_088.StatoMessaggiVHColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVH

#Region "Colonna StatoMessaggiVK"

        ''' <summary>
        ''' Same pattern on the StatoMessaggiVK column. Changing it does not update
        ''' StatoMessaggiVL_VX or any other status.
        ''' </summary>
        Public Property StatoMessaggiVK() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVKColumn), dtIVA_088.StatoMessaggiVKColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVKColumn), value, dtIVA_088.StatoMessaggiVKColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVK

#Region "Colonna StatoMessaggiVL_VX"

        ''' <summary>
        ''' One Int16 column with its own name and its own column object. Treat it as a single
        ''' field, like the other status properties.
        ''' </summary>
        Public Property StatoMessaggiVL_VX() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVL_VXColumn), dtIVA_088.StatoMessaggiVL_VXColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVL_VXColumn), value, dtIVA_088.StatoMessaggiVL_VXColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVL_VX

#Region "Colonna StatoMessaggiVN"

        ''' <summary>
        ''' Same GetFieldShort and SetField pairing on the StatoMessaggiVN column.
        ''' </summary>
        Public Property StatoMessaggiVN() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVNColumn), dtIVA_088.StatoMessaggiVNColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVNColumn), value, dtIVA_088.StatoMessaggiVNColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVN

#Region "Colonna StatoMessaggiVS"

        ''' <summary>
        ''' Independent Int16 status column on the StatoMessaggiVS column.
        ''' </summary>
        Public Property StatoMessaggiVS() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVSColumn), dtIVA_088.StatoMessaggiVSColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVSColumn), value, dtIVA_088.StatoMessaggiVSColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVS

#Region "Colonna StatoMessaggiVT"

        ''' <summary>
        ''' Same pattern on the StatoMessaggiVT column. No other field is read or written.
        ''' </summary>
        Public Property StatoMessaggiVT() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVTColumn), dtIVA_088.StatoMessaggiVTColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVTColumn), value, dtIVA_088.StatoMessaggiVTColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVT

#Region "Colonna StatoMessaggiVV_VZ"

        ''' <summary>
        ''' One Int16 column, handled exactly like StatoMessaggiVL_VX.
        ''' </summary>
        Public Property StatoMessaggiVV_VZ() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVV_VZColumn), dtIVA_088.StatoMessaggiVV_VZColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiVV_VZColumn), value, dtIVA_088.StatoMessaggiVV_VZColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiVV_VZ

#Region "Colonna StatoMessaggiA"

        ''' <summary>
        ''' Status column on StatoMessaggiA, read and written through the same helpers as the
        ''' lettered V properties.
        ''' </summary>
        Public Property StatoMessaggiA() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiAColumn), dtIVA_088.StatoMessaggiAColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiAColumn), value, dtIVA_088.StatoMessaggiAColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiA

#Region "Colonna StatoMessaggiD"

        ''' <summary>
        ''' Last Int16 status property of the row. The string fields after it use GetFieldString
        ''' instead of GetFieldShort.
        ''' </summary>
        Public Property StatoMessaggiD() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiDColumn), dtIVA_088.StatoMessaggiDColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dtIVA_088.StatoMessaggiDColumn), value, dtIVA_088.StatoMessaggiDColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna StatoMessaggiD

#Region "Colonna DatVarImpCaFi"

        ''' <summary>
        ''' Date of the tax-register change, kept as text in a column separate from OraVarImpCaFi.
        ''' Nothing here checks bridator format. Writing the date does not touch the time, so the caller
        ''' keeps the pair consistent.
        ''' </summary>
        Public Property DatVarImpCaFi() As String
            Get
                ' Returns the stored text as GetFieldString gives it, without parsing it into a
                ' date. Any caller that orders or compares these values is comparing strings.
                Return GetFieldString(Me(dtIVA_088.DatVarImpCaFiColumn), dtIVA_088.DatVarImpCaFiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.DatVarImpCaFiColumn), value, dtIVA_088.DatVarImpCaFiColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna DatVarImpCaFi

#Region "Colonna OraVarImpCaFi"

        ''' <summary>
        ''' Time half of the pair with DatVarImpCaFi. Writing only this property keeps the old date,
        ''' so set both in the same edit if the row should not mix a date from one change with a
        ''' time from another.
        ''' </summary>
        Public Property OraVarImpCaFi() As String
            Get
                Return GetFieldString(Me(dtIVA_088.OraVarImpCaFiColumn), dtIVA_088.OraVarImpCaFiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.OraVarImpCaFiColumn), value, dtIVA_088.OraVarImpCaFiColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna OraVarImpCaFi

#Region "Colonna ChkLst_ImpCaFiYes"

        ''' <summary>
        ''' First of three separate string columns (Yes, No, UnNec) for the ImpCaFi checklist. Each
        ''' is written on its own, so a row can carry values in more than one of them unless the
        ''' caller clears the others.
        ''' </summary>
        Public Property ChkLst_ImpCaFiYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_ImpCaFiYesColumn), dtIVA_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_ImpCaFiYesColumn), value, dtIVA_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna ChkLst_ImpCaFiYes

#Region "Colonna ChkLst_ImpCaFiNo"

        ''' <summary>
        ''' Second ImpCaFi checklist column. Setting it does not reset ChkLst_ImpCaFiYes or
        ''' ChkLst_ImpCaFiUnNec.
        ''' </summary>
        Public Property ChkLst_ImpCaFiNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_ImpCaFiNoColumn), dtIVA_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_ImpCaFiNoColumn), value, dtIVA_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna ChkLst_ImpCaFiNo

#Region "Colonna ChkLst_ImpCaFiUnNec"

        ''' <summary>
        ''' Third ImpCaFi checklist column. Like the other two, it stores the value unchanged, with
        ''' no check against its siblings.
        ''' </summary>
        Public Property ChkLst_ImpCaFiUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_ImpCaFiUnNecColumn), dtIVA_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_ImpCaFiUnNecColumn), value, dtIVA_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna ChkLst_ImpCaFiUnNec

#Region "Colonna ChkLst_SpecEnoYes"

        ''' <summary>
        ''' Same three-column layout as the ImpCaFi checklist, for the SpecEno answers. The same
        ''' rule applies: no setter clears bridator siblings.
        ''' </summary>
        Public Property ChkLst_SpecEnoYes() As String
            Get
                ' Reads the SpecEno Yes cell through GetFieldString.
                Return GetFieldString(Me(dtIVA_088.ChkLst_SpecEnoYesColumn), dtIVA_088.ChkLst_SpecEnoYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_SpecEnoYesColumn), value, dtIVA_088.ChkLst_SpecEnoYesColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna ChkLst_SpecEnoYes

#Region "Colonna ChkLst_SpecEnoNo"

        ''' <summary>
        ''' Second SpecEno checklist column, read and written independently of Yes and UnNec.
        ''' </summary>
        Public Property ChkLst_SpecEnoNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_SpecEnoNoColumn), dtIVA_088.ChkLst_SpecEnoNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_SpecEnoNoColumn), value, dtIVA_088.ChkLst_SpecEnoNoColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna ChkLst_SpecEnoNo

#Region "Colonna ChkLst_SpecEnoUnNec"

        ''' <summary>
        ''' Third SpecEno checklist column. Callers that need exactly one answer set must enforce it
        ''' themselves.
        ''' </summary>
        Public Property ChkLst_SpecEnoUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_SpecEnoUnNecColumn), dtIVA_088.ChkLst_SpecEnoUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_SpecEnoUnNecColumn), value, dtIVA_088.ChkLst_SpecEnoUnNecColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna ChkLst_SpecEnoUnNec

#Region "Colonna DatVarISA"

        ''' <summary>
        ''' Sector-study change date, paired with OraVarISA the same way DatVarImpCaFi pairs with
        ''' OraVarImpCaFi. These are two separate strings, each written on bridator own.
        ''' </summary>
        Public Property DatVarISA() As String
            Get
                ' Stored as text, like DatVarImpCaFi, so no date conversion happens on read.
                Return GetFieldString(Me(dtIVA_088.DatVarISAColumn), dtIVA_088.DatVarISAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.DatVarISAColumn), value, dtIVA_088.DatVarISAColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna DatVarISA

#Region "Colonna OraVarISA"

        ''' <summary>
        ''' Time half of the ISA pair. Updating DatVarISA without this property leaves the earlier
        ''' time in place.
        ''' </summary>
        Public Property OraVarISA() As String
            Get
                Return GetFieldString(Me(dtIVA_088.OraVarISAColumn), dtIVA_088.OraVarISAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.OraVarISAColumn), value, dtIVA_088.OraVarISAColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna OraVarISA

#Region "Colonna RichQ"

        ''' <summary>
        ''' Standalone string column, not linked to any other accessor in this row. It uses the same
        ''' GetFieldString and SetField path as the other text fields.
        ''' </summary>
        Public Property RichQ() As String
            Get
                Return GetFieldString(Me(dtIVA_088.RichQColumn), dtIVA_088.RichQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value is stored as given. No trimming, length limit or format check is
                ' applied here.
                SetField(Me(dtIVA_088.RichQColumn), value, dtIVA_088.RichQColumn.ColumnName)
            End Set
        End Property

#End Region 'Colonna RichQ


    End Class 'End _IVA_088Row

#End Region 'Fine Classe _IVA_088Row

End Class
