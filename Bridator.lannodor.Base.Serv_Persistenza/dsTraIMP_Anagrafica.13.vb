Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' For ExpSc1N this class exposes only No and UnNec; there is no Yes column to set.
        ''' </summary>
        Public Property ChkLst_ExpSc1NNo() As String
            Get
                ' The cell value and the column name both come from the same column object, so the
                ' pair passed to GetFieldString always matches. Every getter below repeats this
                ' shape with bridator own column.
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ExpSc1NNoColumn), dtIMP_088.ChkLst_ExpSc1NNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' The setter passes the current cell, the new text and the column name to
                ' SetField. The property is typed String, so any non-text value must be converted
                ' by the caller before assignment.
                Me.SetField(Me(dtIMP_088.ChkLst_ExpSc1NNoColumn), value, dtIMP_088.ChkLst_ExpSc1NNoColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Second and last column of the ExpSc1N topic. With ChkLst_ExpSc1NNo it gives a two-way
        ''' answer, so code that loops over the Yes/No/UnNec triples of the other topics must handle
        ''' this topic separately or it will look for a Yes column that is not here.
        ''' </summary>
        Public Property ChkLst_ExpSc1NUnNec() As String
            Get
                ' Me(column) is the DataRow indexer and reads the current version of the cell. On
                ' a row already marked Deleted that read throws before GetFieldString is reached.
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ExpSc1NUnNecColumn), dtIMP_088.ChkLst_ExpSc1NUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' The current cell is read before the write too, so SetField gets the old value
                ' next to the new one. On a deleted row that read throws and nothing is stored.
                Me.SetField(Me(dtIMP_088.ChkLst_ExpSc1NUnNecColumn), value, dtIMP_088.ChkLst_ExpSc1NUnNecColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' The ExpSc1N date and time are kept as two separate strings, and nothing here parses or
        ''' checks them. Later readers get whatever format the caller wrote, and a caller needing a
        ''' single moment must combine the two values itself.
        ''' </summary>
        Public Property Var_DataExpSc1N() As String
            Get
                ' Only the date column is read here. Var_OraExpSc1N is never consulted, so a blank
                ' date is returned as it stands even when a time is present.
                Return Me.GetFieldString(Me(dtIMP_088.Var_DataExpSc1NColumn), dtIMP_088.Var_DataExpSc1NColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' Writing the date leaves Var_OraExpSc1N untouched, so changing a moment takes two
                ' assignments. If only one is made the pair mixes old and new parts, for example a
                ' new date with the old time.
                Me.SetField(Me(dtIMP_088.Var_DataExpSc1NColumn), value, dtIMP_088.Var_DataExpSc1NColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Time half of the ExpSc1N pair. It has its own column, so it can be set or read with no
        ''' regard to Var_DataExpSc1N.
        ''' </summary>
        Public Property Var_OraExpSc1N() As String
            Get
                ' Same read path as the date: the cell value and its column name go to
                ' GetFieldString together.
                Return Me.GetFieldString(Me(dtIMP_088.Var_OraExpSc1NColumn), dtIMP_088.Var_OraExpSc1NColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' Any text is passed through, so times in different formats from different callers
                ' can sit side by side in the same column.
                Me.SetField(Me(dtIMP_088.Var_OraExpSc1NColumn), value, dtIMP_088.Var_OraExpSc1NColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Each checklist topic is stored as three independent text columns (Yes, No, UnNec).
        ''' Writing one never clears the other two, so a caller recording an answer must set the
        ''' siblings itself, or the row can hold conflicting answers for one topic.
        ''' </summary>
        Public Property ChkLst_OpzFroYes() As String
            Get
                ' First of the OpzFro triple. The three OpzFro properties differ only in the
                ' column they name, and every later topic repeats that shape with its own three
                ' columns.
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_OpzFroYesColumn), dtIMP_088.ChkLst_OpzFroYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' Example: assigning OpzFroYes after OpzFroNo was set earlier leaves both filled.
                ' A reader that checks No first would still report No.
                Me.SetField(Me(dtIMP_088.ChkLst_OpzFroYesColumn), value, dtIMP_088.ChkLst_OpzFroYesColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' No column of the OpzFro triple. It is read and written on its own, exactly like its Yes
        ''' sibling.
        ''' </summary>
        Public Property ChkLst_OpzFroNo() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_OpzFroNoColumn), dtIMP_088.ChkLst_OpzFroNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' Setting No does not reset OpzFroYes or OpzFroUnNec, so switching an answer from
                ' Yes to No takes writes to both columns.
                Me.SetField(Me(dtIMP_088.ChkLst_OpzFroNoColumn), value, dtIMP_088.ChkLst_OpzFroNoColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_OpzFroUnNec() As String
            Get
                ' UnNec is a separate text column and not a derived state. A row with Yes and No
                ' both empty does not report UnNec unless this column was written.
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_OpzFroUnNecColumn), dtIMP_088.ChkLst_OpzFroUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_OpzFroUnNecColumn), value, dtIMP_088.ChkLst_OpzFroUnNecColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' SocNoOp uses the same three-column layout as OpzFro. No field records which of the three
        ''' holds the chosen answer.
        ''' </summary>
        Public Property ChkLst_SocNoOpYes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_SocNoOpYesColumn), dtIMP_088.ChkLst_SocNoOpYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' The value goes into this topic's Yes column only. The SocNoOp No and UnNec cells
                ' keep whatever they held before.
                Me.SetField(Me(dtIMP_088.ChkLst_SocNoOpYesColumn), value, dtIMP_088.ChkLst_SocNoOpYesColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_SocNoOpNo() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_SocNoOpNoColumn), dtIMP_088.ChkLst_SocNoOpNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_SocNoOpNoColumn), value, dtIMP_088.ChkLst_SocNoOpNoColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Closes the SocNoOp triple. A consistency check over a topic has to read all three of its
        ''' properties, because none of them refers to the others.
        ''' </summary>
        Public Property ChkLst_SocNoOpUnNec() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_SocNoOpUnNecColumn), dtIMP_088.ChkLst_SocNoOpUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_SocNoOpUnNecColumn), value, dtIMP_088.ChkLst_SocNoOpUnNecColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' IntPass starts the next triple. Its columns are independent of every other topic's
        ''' columns, so writing here cannot disturb OpzFro or SocNoOp values.
        ''' </summary>
        Public Property ChkLst_IntPassYes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_IntPassYesColumn), dtIMP_088.ChkLst_IntPassYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_IntPassYesColumn), value, dtIMP_088.ChkLst_IntPassYesColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_IntPassNo() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_IntPassNoColumn), dtIMP_088.ChkLst_IntPassNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' Like every setter here, this property is typed String, so a Boolean answer must
                ' be turned into text by the caller before it is stored.
                Me.SetField(Me(dtIMP_088.ChkLst_IntPassNoColumn), value, dtIMP_088.ChkLst_IntPassNoColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_IntPassUnNec() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_IntPassUnNecColumn), dtIMP_088.ChkLst_IntPassUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_IntPassUnNecColumn), value, dtIMP_088.ChkLst_IntPassUnNecColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' ImpCorr triple: Yes, No and UnNec, each backed by its own column of dtIMP_088.
        ''' </summary>
        Public Property ChkLst_ImpCorrYes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ImpCorrYesColumn), dtIMP_088.ChkLst_ImpCorrYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_ImpCorrYesColumn), value, dtIMP_088.ChkLst_ImpCorrYesColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_ImpCorrNo() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ImpCorrNoColumn), dtIMP_088.ChkLst_ImpCorrNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' Writes only ImpCorrNo. Example: Yes set earlier plus No set now leaves two
                ' filled answers for ImpCorr.
                Me.SetField(Me(dtIMP_088.ChkLst_ImpCorrNoColumn), value, dtIMP_088.ChkLst_ImpCorrNoColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_ImpCorrUnNec() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ImpCorrUnNecColumn), dtIMP_088.ChkLst_ImpCorrUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_ImpCorrUnNecColumn), value, dtIMP_088.ChkLst_ImpCorrUnNecColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Perdite triple, same pattern. The getter returns the stored text without interpreting it
        ''' as a tick or a flag.
        ''' </summary>
        Public Property ChkLst_PerditeYes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_PerditeYesColumn), dtIMP_088.ChkLst_PerditeYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_PerditeYesColumn), value, dtIMP_088.ChkLst_PerditeYesColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_PerditeNo() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_PerditeNoColumn), dtIMP_088.ChkLst_PerditeNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_PerditeNoColumn), value, dtIMP_088.ChkLst_PerditeNoColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_PerditeUnNec() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_PerditeUnNecColumn), dtIMP_088.ChkLst_PerditeUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' Setting UnNec does not empty Yes or No. To mark Perdite as not needed, the
                ' caller must also clear the other two if they were filled.
                Me.SetField(Me(dtIMP_088.ChkLst_PerditeUnNecColumn), value, dtIMP_088.ChkLst_PerditeUnNecColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' SimIrap triple, with the same read and write path as the topics above.
        ''' </summary>
        Public Property ChkLst_SimIrapYes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_SimIrapYesColumn), dtIMP_088.ChkLst_SimIrapYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_SimIrapYesColumn), value, dtIMP_088.ChkLst_SimIrapYesColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_SimIrapNo() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_SimIrapNoColumn), dtIMP_088.ChkLst_SimIrapNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_SimIrapNoColumn), value, dtIMP_088.ChkLst_SimIrapNoColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Third SimIrap column. Reading all three is the only way to tell from this row whether
        ''' SimIrap was answered more than once.
        ''' </summary>
        Public Property ChkLst_SimIrapUnNec() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_SimIrapUnNecColumn), dtIMP_088.ChkLst_SimIrapUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_SimIrapUnNecColumn), value, dtIMP_088.ChkLst_SimIrapUnNecColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' DebCreV triple, the last topic on this row type. Like the others, it needs three
        ''' separate writes to record a single clean answer.
        ''' </summary>
        Public Property ChkLst_DebCreVYes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_DebCreVYesColumn), dtIMP_088.ChkLst_DebCreVYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_DebCreVYesColumn), value, dtIMP_088.ChkLst_DebCreVYesColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_DebCreVNo() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_DebCreVNoColumn), dtIMP_088.ChkLst_DebCreVNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dtIMP_088.ChkLst_DebCreVNoColumn), value, dtIMP_088.ChkLst_DebCreVNoColumn.ColumnName)

            End Set
        End Property

        Public Property ChkLst_DebCreVUnNec() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_DebCreVUnNecColumn), dtIMP_088.ChkLst_DebCreVUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' The final setter keeps the same rule as the rest: only the named column changes,
                ' and DebCreVYes and DebCreVNo keep their earlier values.
                Me.SetField(Me(dtIMP_088.ChkLst_DebCreVUnNecColumn), value, dtIMP_088.ChkLst_DebCreVUnNecColumn.ColumnName)

            End Set
        End Property

    End Class

End Class
