' Typed accessors for rows of the BIL_088 table in the dsTraBIL_Dichiarazione dataset, built on
' the DataSetBase and DataRowBase framework classes. Each of the eleven string properties reads or
' writes one cell by passing the cell's raw value and the column name to the base-row helpers
' GetFieldString and SetField. Any conversion or change handling therefore lives in those helpers,
' not here. A final property moves from a row to its parent _BIL_001Row through a named relation.
' Option Strict Off allows implicit narrowing conversions throughout this file.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each property passes both the column's value and bridator name to the base row helpers. New
        ''' columns should follow the same pattern so they are handled the same way as the others.
        ''' </summary>
        Public Property DocVerbNomi() As String
            Get
                ' The cell is read through the DataRow indexer with the column object rather than
                ' a name string. That reads the row's default version, and on a deleted row the
                ' indexer throws before the helper is reached.
                Return Me.GetFieldString(Me(Me.dtBIL_088.DocVerbNomiColumn), Me.dtBIL_088.DocVerbNomiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter reads the current cell value and passes it with the incoming value,
                ' so SetField receives both the old and the new contents. Because the current
                ' value is read first, setting a property on a deleted row also throws.
                Me.SetField(Me(Me.dtBIL_088.DocVerbNomiColumn), value, Me.dtBIL_088.DocVerbNomiColumn.ColumnName)
            End Set
        End Property

        Public Property DocVerbDese() As String
            Get
                ' The column name comes from the column object's ColumnName, not a literal. If the
                ' schema renames the column, the text passed to the helper follows it.
                Return Me.GetFieldString(Me(Me.dtBIL_088.DocVerbDeseColumn), Me.dtBIL_088.DocVerbDeseColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.DocVerbDeseColumn), value, Me.dtBIL_088.DocVerbDeseColumn.ColumnName)
            End Set
        End Property

        Public Property DocVerbCdA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.DocVerbCdAColumn), Me.dtBIL_088.DocVerbCdAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As in every setter here, the value goes to SetField as a String with no checks
                ' in this class. Any length or format limits depend on the helper and the table
                ' schema.
                Me.SetField(Me(Me.dtBIL_088.DocVerbCdAColumn), value, Me.dtBIL_088.DocVerbCdAColumn.ColumnName)
            End Set
        End Property

        Public Property DocBilValuta() As String
            Get
                ' DocBilValuta is exposed as plain text like the other columns, with no numeric or
                ' code handling in the accessor.
                Return Me.GetFieldString(Me(Me.dtBIL_088.DocBilValutaColumn), Me.dtBIL_088.DocBilValutaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.DocBilValutaColumn), value, Me.dtBIL_088.DocBilValutaColumn.ColumnName)
            End Set
        End Property

        Public Property DocVerbSind() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.DocVerbSindColumn), Me.dtBIL_088.DocVerbSindColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.DocVerbSindColumn), value, Me.dtBIL_088.DocVerbSindColumn.ColumnName)
            End Set
        End Property

        Public Property DocBilancio() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.DocBilancioColumn), Me.dtBIL_088.DocBilancioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.DocBilancioColumn), value, Me.dtBIL_088.DocBilancioColumn.ColumnName)
            End Set
        End Property

        Public Property Pubblica() As String
            Get
                ' Pubblica and Notifica are String properties, not Boolean. Callers compare and
                ' assign whatever text form the table stores.
                Return Me.GetFieldString(Me(Me.dtBIL_088.PubblicaColumn), Me.dtBIL_088.PubblicaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.PubblicaColumn), value, Me.dtBIL_088.PubblicaColumn.ColumnName)
            End Set
        End Property

        Public Property Notifica() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.NotificaColumn), Me.dtBIL_088.NotificaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.NotificaColumn), value, Me.dtBIL_088.NotificaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarArch() As String
            Get
                ' DatVarArch is kept and returned as a String, with no date parsing or validation
                ' in this accessor. Callers writing it must use the same text format as existing
                ' rows.
                Return Me.GetFieldString(Me(Me.dtBIL_088.DatVarArchColumn), Me.dtBIL_088.DatVarArchColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.DatVarArchColumn), value, Me.dtBIL_088.DatVarArchColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarArch() As String
            Get
                ' OraVarArch has the same string-only handling as DatVarArch, and nothing here
                ' keeps the two values consistent with each other.
                Return Me.GetFieldString(Me(Me.dtBIL_088.OraVarArchColumn), Me.dtBIL_088.OraVarArchColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.OraVarArchColumn), value, Me.dtBIL_088.OraVarArchColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOpArch() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.SiglaOpArchColumn), Me.dtBIL_088.SiglaOpArchColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SiglaOpArch follows the same pattern. Writes go only through SetField, so
                ' whatever SetField records for changes applies equally to all eleven columns.
                Me.SetField(Me(Me.dtBIL_088.SiglaOpArchColumn), value, Me.dtBIL_088.SiglaOpArchColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Links this attachment row to bridator filing's header row through the BIL_001BIL_088
        ''' relation.
        ''' </summary>
        Public Property _BIL_001RowParent() As _BIL_001Row
            Get
                ' The relation is looked up by bridator name string, so renaming the relation between
                ' the header and attachment tables breaks this accessor at run time, not at
                ' compile time. A row with no matching header gives Nothing here.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BIL_001BIL_088")), _BIL_001Row)
            End Get
            Set(ByVal value As _BIL_001Row)
                ' Passing Nothing detaches the row by setting bridator key columns that point to the
                ' header row to DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("BIL_001BIL_088"))
            End Set
        End Property

    End Class

End Class
