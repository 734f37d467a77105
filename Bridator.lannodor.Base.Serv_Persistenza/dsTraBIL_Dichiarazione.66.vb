' Exposes one row of the BIL_005 table in the dsTraBIL_Dichiarazione dataset as typed properties,
' plus a link to its parent BIL_001 row. Every getter reads the raw cell through the row's
' DataColumn indexer and passes it, with the column's name, to a DataRowBase helper picked by the
' property type: GetFieldString, GetFieldShort or GetFieldInt. Every setter passes the current
' cell, the new value and the column name to SetField. Each property dereferences the dtBIL_005
' member to reach its column object, so that member has to refer to this row's table before any
' property is used.
Option Strict Off
Option Explicit On

Imports System


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter reads the cell value and passes it to GetFieldString, so any DBNull handling
        ''' is left to that helper rather than done here. The column name goes along as well, which
        ''' lets the helper identify the field it is working on. Reading through the indexer throws
        ''' for a row that has been deleted, as with any DataRow.
        ''' </summary>
        Public Property CorrezioneErrori() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CorrezioneErroriColumn), Me.dtBIL_005.CorrezioneErroriColumn.ColumnName)
            End Get
            Set
                ' The setter also reads the current cell through the indexer before calling
                ' SetField, so the helper receives the old value, the new value and the column
                ' name together. Because of that read, setting a property on a deleted row fails
                ' in the same way reading it does.
                Me.SetField(Me(Me.dtBIL_005.CorrezioneErroriColumn), value, Me.dtBIL_005.CorrezioneErroriColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as CorrezioneErrori, bound to ProbComparaColumn; only the column object
        ''' differs.
        ''' </summary>
        Public Property ProbCompara() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.ProbComparaColumn), Me.dtBIL_005.ProbComparaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ProbComparaColumn), value, Me.dtBIL_005.ProbComparaColumn.ColumnName)
            End Set
        End Property
        
        Public Property CriValApplicati() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CriValApplicatiColumn), Me.dtBIL_005.CriValApplicatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CriValApplicatiColumn), value, Me.dtBIL_005.CriValApplicatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property AltreInfo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.AltreInfoColumn), Me.dtBIL_005.AltreInfoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.AltreInfoColumn), value, Me.dtBIL_005.AltreInfoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other text fields, IncludiOpLoc is typed as String, so any values it holds are
        ''' read back as text by GetFieldString.
        ''' </summary>
        Public Property IncludiOpLoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IncludiOpLocColumn), Me.dtBIL_005.IncludiOpLocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.IncludiOpLocColumn), value, Me.dtBIL_005.IncludiOpLocColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The first Short-typed field, read through GetFieldShort instead of GetFieldString. A
        ''' getter must use the helper that matches its declared type so that the value it returns
        ''' fits that type.
        ''' </summary>
        Public Property CII_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.CII_FlagColumn), Me.dtBIL_005.CII_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CII_FlagColumn), value, Me.dtBIL_005.CII_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_NumArc is the only Sys_ field typed as String. Sys_Identity and Sys_NumDic are
        ''' Integer and are read through GetFieldInt.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.Sys_NumArcColumn), Me.dtBIL_005.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Sys_NumArcColumn), value, Me.dtBIL_005.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Integer field read through GetFieldInt. The setter calls the same SetField as the String
        ''' and Short setters, so the one call handles every value type.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtBIL_005.Sys_IdentityColumn), Me.dtBIL_005.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Sys_IdentityColumn), value, Me.dtBIL_005.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtBIL_005.Sys_NumDicColumn), Me.dtBIL_005.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Sys_NumDicColumn), value, Me.dtBIL_005.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The EditCampi properties form a family of String fields with suffixes B, BI, BII,
        ''' BIII134, OneriFin, BIII2 and CII. The Provenienza Short properties further down use the
        ''' same set of suffixes.
        ''' </summary>
        Public Property EditCampiB() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.EditCampiBColumn), Me.dtBIL_005.EditCampiBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.EditCampiBColumn), value, Me.dtBIL_005.EditCampiBColumn.ColumnName)
            End Set
        End Property
        
        Public Property EditCampiBI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.EditCampiBIColumn), Me.dtBIL_005.EditCampiBIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.EditCampiBIColumn), value, Me.dtBIL_005.EditCampiBIColumn.ColumnName)
            End Set
        End Property
        
        Public Property EditCampiBII() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.EditCampiBIIColumn), Me.dtBIL_005.EditCampiBIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.EditCampiBIIColumn), value, Me.dtBIL_005.EditCampiBIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix BIII134 is part of the column name as it stands. It also appears in
        ''' EditCampiBIII134Column and ProvenienzaBIII134Column.
        ''' </summary>
        Public Property EditCampiBIII134() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.EditCampiBIII134Column), Me.dtBIL_005.EditCampiBIII134Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.EditCampiBIII134Column), value, Me.dtBIL_005.EditCampiBIII134Column.ColumnName)
            End Set
        End Property
        
        Public Property EditCampiOneriFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.EditCampiOneriFinColumn), Me.dtBIL_005.EditCampiOneriFinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.EditCampiOneriFinColumn), value, Me.dtBIL_005.EditCampiOneriFinColumn.ColumnName)
            End Set
        End Property
        
        Public Property EditCampiBIII2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.EditCampiBIII2Column), Me.dtBIL_005.EditCampiBIII2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.EditCampiBIII2Column), value, Me.dtBIL_005.EditCampiBIII2Column.ColumnName)
            End Set
        End Property
        
        Public Property EditCampiCII() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.EditCampiCIIColumn), Me.dtBIL_005.EditCampiCIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.EditCampiCIIColumn), value, Me.dtBIL_005.EditCampiCIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each Provenienza property is a Short read through GetFieldShort. Each one shares its
        ''' suffix with an EditCampi String property above.
        ''' </summary>
        Public Property ProvenienzaB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.ProvenienzaBColumn), Me.dtBIL_005.ProvenienzaBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ProvenienzaBColumn), value, Me.dtBIL_005.ProvenienzaBColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProvenienzaBI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.ProvenienzaBIColumn), Me.dtBIL_005.ProvenienzaBIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ProvenienzaBIColumn), value, Me.dtBIL_005.ProvenienzaBIColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProvenienzaBII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.ProvenienzaBIIColumn), Me.dtBIL_005.ProvenienzaBIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ProvenienzaBIIColumn), value, Me.dtBIL_005.ProvenienzaBIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProvenienzaBIII134() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.ProvenienzaBIII134Column), Me.dtBIL_005.ProvenienzaBIII134Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ProvenienzaBIII134Column), value, Me.dtBIL_005.ProvenienzaBIII134Column.ColumnName)
            End Set
        End Property
        
        Public Property ProvenienzaOneriFin() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.ProvenienzaOneriFinColumn), Me.dtBIL_005.ProvenienzaOneriFinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ProvenienzaOneriFinColumn), value, Me.dtBIL_005.ProvenienzaOneriFinColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProvenienzaBIII2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.ProvenienzaBIII2Column), Me.dtBIL_005.ProvenienzaBIII2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ProvenienzaBIII2Column), value, Me.dtBIL_005.ProvenienzaBIII2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The last Provenienza field, with the same getter and setter shape as its siblings.
        ''' </summary>
        Public Property ProvenienzaCII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.ProvenienzaCIIColumn), Me.dtBIL_005.ProvenienzaCIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ProvenienzaCIIColumn), value, Me.dtBIL_005.ProvenienzaCIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates from this BIL_005 row to the BIL_001 row it belongs to. The link is the
        ''' dataset relation named BIL_001BIL_005, which is looked up by name in the table's
        ''' ParentRelations every time the property is used.
        ''' </summary>
        Public Property _BIL_001RowParent() As _BIL_001Row
            Get
                ' GetParentRow returns a plain DataRow, which CType then casts to the typed
                ' _BIL_001Row. If the cast does not match, it throws rather than returning
                ' Nothing.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BIL_001BIL_005")),_BIL_001Row)
            End Get
            Set
                ' SetParentRow copies the parent row's key values into this row's child columns of
                ' the same relation, so assigning this property changes those column values in
                ' this row.
                Me.SetParentRow(value, Me.Table.ParentRelations("BIL_001BIL_005"))
            End Set
        End Property
    End Class

End Class
