Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _BIL_006DataTable
        Inherits DataTableBase
		Implements System.Collections.IEnumerable

#Region "Properties"
        ''' <summary>
        ''' Every accessor in this region returns bridator DataColumn field directly and never looks the
        ''' column up by name. Renaming a column's ColumnName therefore does not change which column
        ''' an accessor returns.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdIIIAVI1Column() As System.Data.DataColumn
            Get
                ' The getter reads Me.dcRiepCopPerdIIIAVI1 as it is, with no null check and no
                ' lazy creation. Until that field is assigned, the property yields Nothing, and
                ' passing Nothing to a DataRow indexer raises an exception instead of reading a
                ' value. Anything that uses these accessors must therefore run after the fields
                ' have been set.
                Return Me.dcRiepCopPerdIIIAVI1
            End Get
        End Property
 
        ''' <summary>
        ''' There is no setter, so callers cannot change which column comes back. The DataColumn
        ''' they receive is still the live object the table holds, so setting AllowDBNull,
        ''' DefaultValue or Caption through this reference changes the column for every row and for
        ''' every other caller of this accessor.
        ''' </summary>
        Public ReadOnly Property RiepAltreAVI1Column() As System.Data.DataColumn
            Get
                ' A typical read is row(table.RiepAltreAVI1Column), which goes through
                ' DataRow.Item(DataColumn) and returns an Object. An empty cell comes back as
                ' DBNull.Value, not Nothing, so code that casts the result should first test
                ' row.IsNull with the same column.
                Return Me.dcRiepAltreAVI1
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI1Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI1
            End Get
        End Property
 
        ''' <summary>
        ''' StartsWith("RiepAltreII") is true for both RiepAltreIIAVI1 and RiepAltreIIIAVI1, because
        ''' II is a prefix of III. Code that picks accessors by prefix has to compare the whole
        ''' prefix, or test for III before II.
        ''' </summary>
        Public ReadOnly Property RiepAltreIIAVI1Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI1
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI1Column() As System.Data.DataColumn
            Get
                ' RiepCopPerdIIIAVI1 and the four RiepAltre accessors of AVI1 in this region line
                ' up with the last five places of the eleven-accessor order the later groups
                ' follow. Code that maps positions to names should treat AVI1 as starting at
                ' position 6 here.
                Return Me.dcRiepAltreIIIAVI1
            End Get
        End Property
 
        ''' <summary>
        ''' From AVI2 on, each numbered AVI group repeats the same eleven accessors in the same
        ''' order: Origine, Possib, Quota, RiepCopPerd, RiepCopPerdI, RiepCopPerdII, RiepCopPerdIII,
        ''' RiepAltre, RiepAltreI, RiepAltreII, RiepAltreIII.
        ''' </summary>
        Public ReadOnly Property OrigineAVI2Column() As System.Data.DataColumn
            Get
                ' Sixteen groups in this region carry all eleven accessors: AVI2 to AVI14, AVII,
                ' AVIII and AX. That gives 176 accessors, plus ImportoAVIII and the five AVI1
                ' ones. A list of suffixes used to drive group code needs sixteen entries,
                ' thirteen numbered and three lettered.
                Return Me.dcOrigineAVI2
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI2Column() As System.Data.DataColumn
            Get
                ' Possib is second in every group. If code maps an accessor to its place by index
                ' (0 Origine, 1 Possib, 2 Quota, 3 to 6 RiepCopPerd, 7 to 10 RiepAltre), then
                ' inserting an accessor in one group alone shifts every later index in that group
                ' and breaks the mapping only there.
                Return Me.dcPossibAVI2
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI2Column() As System.Data.DataColumn
            Get
                ' QuotaAVI2 shares the Quota prefix with QuotaTotale, QuotaNoDist and the Quota
                ' accessor of each other group. This getter neither computes nor links anything,
                ' it only hands back the column, so any relation between per-group and total
                ' values depends on the code that writes the rows.
                Return Me.dcQuotaAVI2
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI2Column() As System.Data.DataColumn
            Get
                ' StartsWith("RiepCopPerd") matches the plain accessor and the I, II and III
                ' variants in each group, and also RiepCopPerdTotale. In this region that is 16 ×
                ' 4 = 64, plus RiepCopPerdIIIAVI1, plus the total: 66 accessors.
                Return Me.dcRiepCopPerdAVI2
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI2Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI2
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI2Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI2
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI2Column() As System.Data.DataColumn
            Get
                ' A DataTable's ColumnChanging and ColumnChanged events pass the changed column as
                ' e.Column, which is the same object this accessor returns. A handler can
                ' therefore test e.Column Is table.RiepCopPerdIIIAVI2Column by reference, without
                ' depending on ColumnName.
                Return Me.dcRiepCopPerdIIIAVI2
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI2Column() As System.Data.DataColumn
            Get
                ' StartsWith("RiepAltre") matches four accessors in each of the sixteen full
                ' groups, the four AVI1 ones and RiepAltreTotale: 64 + 4 + 1 = 69 in this region.
                ' This is three more than the RiepCopPerd count, because AVI1 contributes four
                ' RiepAltre accessors here against one RiepCopPerd.
                Return Me.dcRiepAltreAVI2
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI2Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI2
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI2Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI2
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI2Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI2
            End Get
        End Property
 
        ''' <summary>
        ''' Same eleven accessors as the AVI2 group, with suffix AVI3. The field suffix must match
        ''' the property suffix, because nothing else ties the two together.
        ''' </summary>
        Public ReadOnly Property OrigineAVI3Column() As System.Data.DataColumn
            Get
                ' The getter is a single field read, so calling it inside a loop over many rows
                ' costs about the same as caching the column in a local first. Both forms return
                ' the same object as long as the field is not reassigned.
                Return Me.dcOrigineAVI3
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI3
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI3
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI3Column() As System.Data.DataColumn
            Get
                ' DataRow.Item(DataColumn, DataRowVersion) reads a cell as it stood before pending
                ' edits. For example, row(table.RiepCopPerdAVI3Column, DataRowVersion.Original)
                ' gives the value from the last AcceptChanges. It throws for an Added row, which
                ' has no Original version.
                Return Me.dcRiepCopPerdAVI3
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI3
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI3
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI3
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI3
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI3
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI3
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI3Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI3
            End Get
        End Property
 
        ''' <summary>
        ''' Contains("AVI4") picks out exactly the eleven AVI4 accessors in this region, because no
        ''' suffix such as AVI40 exists here. The same test is not safe for AVI1, as the AVI11 group
        ''' shows.
        ''' </summary>
        Public ReadOnly Property OrigineAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVI4
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI4
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI4
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI4
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI4
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI4
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI4
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI4
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI4
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI4
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI4Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI4
            End Get
        End Property
 
        ''' <summary>
        ''' The AVI5 group keeps the same order. Keep it when editing, so that reading the groups
        ''' side by side shows any slip at a glance.
        ''' </summary>
        Public ReadOnly Property OrigineAVI5Column() As System.Data.DataColumn
            Get
                ' The returned column belongs to this table instance only. A table made with Copy
                ' or Clone holds new DataColumn objects, so indexing one of its rows with this
                ' instance's OrigineAVI5Column raises ArgumentException, since that column is not
                ' in the copy's Columns.
                Return Me.dcOrigineAVI5
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI5
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI5
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI5
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI5
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI5
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI5
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI5
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI5
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI5
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI5Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI5
            End Get
        End Property
 
        Public ReadOnly Property OrigineAVI6Column() As System.Data.DataColumn
            Get
                ' If this column is removed from the table's Columns collection, the field still
                ' holds it, but its Table becomes Nothing. The accessor then keeps returning the
                ' detached column, and indexing a row with it raises ArgumentException.
                Return Me.dcOrigineAVI6
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI6
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI6
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI6
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI6
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI6
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI6
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI6
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI6
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI6
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI6Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI6
            End Get
        End Property
 
        ''' <summary>
        ''' A column's Ordinal is its position in Columns and shifts when an earlier column is
        ''' removed. The accessor holds the object, not an index, so it keeps returning the same
        ''' column. Code that stores Ordinal numbers instead loses that guarantee.
        ''' </summary>
        Public ReadOnly Property OrigineAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVI7
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI7
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI7
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI7
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI7
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI7
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI7
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI7
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI7
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI7
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI7Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI7
            End Get
        End Property
 
        Public ReadOnly Property OrigineAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVI8
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI8
            End Get
        End Property
 
        ''' <summary>
        ''' DataTable.Select filters and DataColumn.Expression strings refer to columns by
        ''' ColumnName, not through these objects. A filter string that names this column breaks
        ''' after a rename, even though QuotaAVI8Column still returns the right column.
        ''' </summary>
        Public ReadOnly Property QuotaAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI8
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI8
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI8
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI8
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI8
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI8
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI8
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI8
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI8Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI8
            End Get
        End Property
 
        Public ReadOnly Property OrigineAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVI9
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI9
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI9Column() As System.Data.DataColumn
            Get
                ' Setting Expression on the column returned here turns it into a computed column
                ' for the whole table. After that, assigning a value to it row by row raises an
                ' exception, so only one of the two ways of filling it can be used at a time.
                Return Me.dcQuotaAVI9
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI9
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI9
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI9
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI9
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI9
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI9
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI9
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI9Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI9
            End Get
        End Property
 
        ''' <summary>
        ''' From AVI10 the suffix has two digits. Code that builds a property or field name from the
        ''' group number must append the full number, not a single character.
        ''' </summary>
        Public ReadOnly Property OrigineAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVI10
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI10
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI10
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI10
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI10
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI10
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI10
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI10
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI10
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI10
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI10Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI10
            End Get
        End Property
 
        ''' <summary>
        ''' Contains("AVI1") is true for AVI1 and also for AVI10 to AVI14. In this region that is 5
        ''' + 5 × 11 = 60 accessors. To single out one group, compare the suffix up to the end of
        ''' the name: OrigineAVI1Column ends in "AVI1Column", but OrigineAVI11Column does not.
        ''' </summary>
        Public ReadOnly Property OrigineAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVI11
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI11
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI11
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI11
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI11
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI11
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI11
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI11
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI11
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI11
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI11Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI11
            End Get
        End Property
 
        Public ReadOnly Property OrigineAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVI12
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI12
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI12
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI12
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI12
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI12
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI12
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI12
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI12
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI12
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI12Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI12
            End Get
        End Property
 
        Public ReadOnly Property OrigineAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVI13
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI13
            End Get
        End Property
 
        ''' <summary>
        ''' The property type is plain System.Data.DataColumn, so nothing at compile time says what
        ''' each cell holds. Read table.QuotaAVI13Column.DataType at run time before converting a
        ''' value taken from a row.
        ''' </summary>
        Public ReadOnly Property QuotaAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI13
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI13
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI13
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI13
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI13
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI13
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI13
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI13
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI13Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI13
            End Get
        End Property
 
        ''' <summary>
        ''' AVI14 is the last numbered group. The suffixes that follow are AVII, AVIII and AX, so a
        ''' loop over AVI1 to AVI14 never reaches them.
        ''' </summary>
        Public ReadOnly Property OrigineAVI14Column() As System.Data.DataColumn
            Get
                ' AVI14 has the same eleven accessors in the same order as AVI2, so a group table
                ' built for AVI2 serves here once the suffix is changed.
                Return Me.dcOrigineAVI14
            End Get
        End Property
 
        Public ReadOnly Property PossibAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVI14
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVI14
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVI14
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI14
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVI14
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVI14
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVI14
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVI14
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVI14
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVI14Column() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVI14
            End Get
        End Property
 
        ''' <summary>
        ''' The AVII group has the same eleven accessors as the numbered groups. Only the suffix
        ''' differs.
        ''' </summary>
        Public ReadOnly Property OrigineAVIIColumn() As System.Data.DataColumn
            Get
                ' Contains("AVII") is true for both the AVII and the AVIII accessors, because
                ' AVIII begins with AVII. Substring matching must test AVIII first, or compare up
                ' to "Column": OrigineAVIIColumn ends in "AVIIColumn", but OrigineAVIIIColumn does
                ' not.
                Return Me.dcOrigineAVII
            End Get
        End Property
 
        Public ReadOnly Property PossibAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVII
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVII
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVII
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVII
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVII
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVII
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVII
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVII
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVII
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVII
            End Get
        End Property

        ''' <summary>
        ''' AVIII is the only group with an Importo accessor. It comes before the eleven shared
        ''' accessors, so code that treats all groups alike has to handle ImportoAVIII separately.
        ''' </summary>
        Public ReadOnly Property ImportoAVIIIColumn() As System.Data.DataColumn
            Get
                ' Importo appears as a prefix only here, so StartsWith("Importo") returns exactly
                ' this one accessor. That makes ImportoAVIII the twelfth AVIII accessor, against
                ' eleven in every other full group.
                Return Me.dcImportoAVIII
            End Get
        End Property
 
        Public ReadOnly Property OrigineAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcOrigineAVIII
            End Get
        End Property
 
        Public ReadOnly Property PossibAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcPossibAVIII
            End Get
        End Property
 
        Public ReadOnly Property QuotaAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAVIII
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAVIII
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAVIII
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAVIII
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAVIII
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAVIII
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAVIII
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAVIII
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAVIII
            End Get
        End Property
 
        ''' <summary>
        ''' The AX group has the same eleven accessors, and no Importo accessor.
        ''' </summary>
        Public ReadOnly Property OrigineAXColumn() As System.Data.DataColumn
            Get
                ' The AX suffix does not start with AVI. Contains("AVI") over this region finds 5
                ' + 143 + 11 + 12 = 171 accessors and misses all eleven AX ones, so a group filter
                ' built on AVI has to add AX by hand.
                Return Me.dcOrigineAX
            End Get
        End Property
 
        Public ReadOnly Property PossibAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcPossibAX
            End Get
        End Property
 
        Public ReadOnly Property QuotaAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcQuotaAX
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdAX
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIAX
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIAX
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdIIIAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAX
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreAX
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIAX
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIAX
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreIIIAXColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreIIIAX
            End Get
        End Property
 
        ''' <summary>
        ''' TotaleADisp, QuotaTotale, RiepCopPerdTotale, RiepAltreTotale, QuotaNoDist and
        ''' ResQuotaDist have no group suffix. A loop over the suffix groups does not reach them.
        ''' </summary>
        Public ReadOnly Property TotaleADispColumn() As System.Data.DataColumn
            Get
                ' Here Totale is the leading part of the name, while the three totals below end in
                ' it. EndsWith("TotaleColumn") returns QuotaTotaleColumn, RiepCopPerdTotaleColumn
                ' and RiepAltreTotaleColumn, but not TotaleADispColumn.
                Return Me.dcTotaleADisp
            End Get
        End Property
 
        Public ReadOnly Property QuotaTotaleColumn() As System.Data.DataColumn
            Get
                ' Only the Quota, RiepCopPerd and RiepAltre prefixes have a Totale accessor.
                ' Origine, Possib and the I, II and III variants have none, so a loop that expects
                ' one total per group prefix finds three, not eleven.
                Return Me.dcQuotaTotale
            End Get
        End Property
 
        Public ReadOnly Property RiepCopPerdTotaleColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepCopPerdTotale
            End Get
        End Property
 
        Public ReadOnly Property RiepAltreTotaleColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiepAltreTotale
            End Get
        End Property
 
        Public ReadOnly Property QuotaNoDistColumn() As System.Data.DataColumn
            Get
                ' StartsWith("Quota") matches the sixteen group Quota accessors plus QuotaTotale
                ' and QuotaNoDist, 18 in all. ResQuotaDist has Quota in the middle, so only a
                ' Contains test reaches it (19), and the Q_ accessors match neither test.
                Return Me.dcQuotaNoDist
            End Get
        End Property
 
        Public ReadOnly Property ResQuotaDistColumn() As System.Data.DataColumn
            Get
                ' ResQuotaDist and QuotaNoDist both end with the Dist stem. EndsWith("DistColumn")
                ' returns just these two accessors in this region.
                Return Me.dcResQuotaDist
            End Get
        End Property
 
        ''' <summary>
        ''' CommentoADisp sits after the figures it goes with. The same layout is used in the later
        ''' sections, where an Intro accessor opens a block and a Commento or Comm accessor closes
        ''' it.
        ''' </summary>
        Public ReadOnly Property CommentoADispColumn() As System.Data.DataColumn
            Get
                ' StartsWith("Commento") returns four accessors here: CommentoADisp, CommentoPN,
                ' CommentoB and CommentoC. StartsWith("Comm") adds CommFlussiFin for five, so the
                ' shorter test is the one that covers every closing accessor.
                Return Me.dcCommentoADisp
            End Get
        End Property
 
        ''' <summary>
        ''' The accessors from IntroFlussiFin to CommFlussiFin form one block. Q_CoperturaFlussi is
        ''' the only accessor in it with the Q_ prefix.
        ''' </summary>
        Public ReadOnly Property IntroFlussiFinColumn() As System.Data.DataColumn
            Get
                ' StartsWith("Intro") returns five accessors in this region: IntroFlussiFin,
                ' IntroB, IntroC, IntroD and IntroVarD. Section D is the only one that contributes
                ' two.
                Return Me.dcIntroFlussiFin
            End Get
        End Property
 
        Public ReadOnly Property IncrFairValueColumn() As System.Data.DataColumn
            Get
                ' IncrFairValue and DecrFairValue share the FairValue ending but are not
                ' neighbours: Q_CoperturaFlussi sits between them. Code that pairs them by
                ' position gets the wrong partner.
                Return Me.dcIncrFairValue
            End Get
        End Property
 
        ''' <summary>
        ''' Q_ here is a separate prefix with an underscore. It is not the Quota prefix used in the
        ''' suffix groups, so a search for one does not find the other.
        ''' </summary>
        Public ReadOnly Property Q_CoperturaFlussiColumn() As System.Data.DataColumn
            Get
                ' StartsWith("Q_") returns seven accessors: Q_CoperturaFlussi, Q_B1 to Q_B4, Q_B
                ' and Q_C. A loop meant only for section rows has to leave this one out.
                Return Me.dcQ_CoperturaFlussi
            End Get
        End Property
 
        Public ReadOnly Property DecrFairValueColumn() As System.Data.DataColumn
            Get
                Return Me.dcDecrFairValue
            End Get
        End Property
 
        Public ReadOnly Property RilascioCEColumn() As System.Data.DataColumn
            Get
                ' StartsWith("Rilascio") returns RilascioCE and RilascioAttPass, the two
                ' neighbours in this block.
                Return Me.dcRilascioCE
            End Get
        End Property
 
        Public ReadOnly Property RilascioAttPassColumn() As System.Data.DataColumn
            Get
                Return Me.dcRilascioAttPass
            End Get
        End Property
 
        Public ReadOnly Property EffettoFiscaleColumn() As System.Data.DataColumn
            Get
                ' EffettoFiscale is the last value before CommFlussiFin. From IntroFlussiFin to
                ' CommFlussiFin the block holds eight accessors.
                Return Me.dcEffettoFiscale
            End Get
        End Property

        ''' <summary>
        ''' This block closes with CommFlussiFin, not CommentoFlussiFin. Code that builds names from
        ''' a Commento prefix must use this spelling here.
        ''' </summary>
        Public ReadOnly Property CommFlussiFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcCommFlussiFin
            End Get
        End Property
 
        ''' <summary>
        ''' CommentoPN stands alone, with no Intro accessor paired with it in this region.
        ''' </summary>
        Public ReadOnly Property CommentoPNColumn() As System.Data.DataColumn
            Get
                ' CommentoPN sits between the FlussiFin block and section B and belongs to
                ' neither, so a loop over either of them does not reach it.
                Return Me.dcCommentoPN
            End Get
        End Property
 
        ''' <summary>
        ''' Section B opens with IntroB. It then has rows B1 to B4 and a row named just B. Each row
        ''' has six accessors in this order: the bare row name, then Q_, Acca, Uti, AltreVar and
        ''' TotVar.
        ''' </summary>
        Public ReadOnly Property IntroBColumn() As System.Data.DataColumn
            Get
                ' IntroB belongs to the section, not to a row. A loop over the six row prefixes
                ' (bare name, Q_, Acca, Uti, AltreVar, TotVar) never reaches it.
                Return Me.dcIntroB
            End Get
        End Property
 
        ''' <summary>
        ''' The row name alone is both the prefix-free accessor and the suffix of the other five.
        ''' Renaming a B row means changing all six properties and their fields together.
        ''' </summary>
        Public ReadOnly Property B1Column() As System.Data.DataColumn
            Get
                Return Me.dcB1
            End Get
        End Property
 
        Public ReadOnly Property Q_B1Column() As System.Data.DataColumn
            Get
                ' StartsWith("Q_B") matches Q_B1, Q_B2, Q_B3, Q_B4 and Q_B, five accessors.
                ' Selecting one row needs the full name, for example Q_B1Column, and not the
                ' shorter stem.
                Return Me.dcQ_B1
            End Get
        End Property
 
        Public ReadOnly Property AccaB1Column() As System.Data.DataColumn
            Get
                Return Me.dcAccaB1
            End Get
        End Property
 
        Public ReadOnly Property UtiB1Column() As System.Data.DataColumn
            Get
                ' Uti and Acca appear only in sections B and C, once per row. StartsWith("Uti")
                ' therefore returns six accessors here: B1 to B4, B and C.
                Return Me.dcUtiB1
            End Get
        End Property
 
        Public ReadOnly Property AltreVarB1Column() As System.Data.DataColumn
            Get
                Return Me.dcAltreVarB1
            End Get
        End Property
 
        Public ReadOnly Property TotVarB1Column() As System.Data.DataColumn
            Get
                ' Contains("Var") returns fifteen accessors in this region: six AltreVar and six
                ' TotVar across B1 to B4, B and C, plus IntroVarD, VarD1 and VarD2.
                ' StartsWith("TotVar") narrows this to the six TotVar ones.
                Return Me.dcTotVarB1
            End Get
        End Property
 
        ''' <summary>
        ''' Rows B1 to B4 and B have six accessors each, 30 in all. With IntroB and CommentoB,
        ''' section B holds 32 accessors.
        ''' </summary>
        Public ReadOnly Property B2Column() As System.Data.DataColumn
            Get
                Return Me.dcB2
            End Get
        End Property
 
        Public ReadOnly Property Q_B2Column() As System.Data.DataColumn
            Get
                Return Me.dcQ_B2
            End Get
        End Property
 
        Public ReadOnly Property AccaB2Column() As System.Data.DataColumn
            Get
                Return Me.dcAccaB2
            End Get
        End Property
 
        Public ReadOnly Property UtiB2Column() As System.Data.DataColumn
            Get
                Return Me.dcUtiB2
            End Get
        End Property
 
        Public ReadOnly Property AltreVarB2Column() As System.Data.DataColumn
            Get
                Return Me.dcAltreVarB2
            End Get
        End Property
 
        Public ReadOnly Property TotVarB2Column() As System.Data.DataColumn
            Get
                Return Me.dcTotVarB2
            End Get
        End Property
 
        Public ReadOnly Property B3Column() As System.Data.DataColumn
            Get
                Return Me.dcB3
            End Get
        End Property
 
        Public ReadOnly Property Q_B3Column() As System.Data.DataColumn
            Get
                Return Me.dcQ_B3
            End Get
        End Property
 
        Public ReadOnly Property AccaB3Column() As System.Data.DataColumn
            Get
                Return Me.dcAccaB3
            End Get
        End Property
 
        Public ReadOnly Property UtiB3Column() As System.Data.DataColumn
            Get
                Return Me.dcUtiB3
            End Get
        End Property
 
        Public ReadOnly Property AltreVarB3Column() As System.Data.DataColumn
            Get
                Return Me.dcAltreVarB3
            End Get
        End Property
 
        Public ReadOnly Property TotVarB3Column() As System.Data.DataColumn
            Get
                Return Me.dcTotVarB3
            End Get
        End Property
 
        Public ReadOnly Property B4Column() As System.Data.DataColumn
            Get
                Return Me.dcB4
            End Get
        End Property
 
        Public ReadOnly Property Q_B4Column() As System.Data.DataColumn
            Get
                Return Me.dcQ_B4
            End Get
        End Property
 
        Public ReadOnly Property AccaB4Column() As System.Data.DataColumn
            Get
                Return Me.dcAccaB4
            End Get
        End Property
 
        Public ReadOnly Property UtiB4Column() As System.Data.DataColumn
            Get
                Return Me.dcUtiB4
            End Get
        End Property
 
        Public ReadOnly Property AltreVarB4Column() As System.Data.DataColumn
            Get
                Return Me.dcAltreVarB4
            End Get
        End Property
 
        Public ReadOnly Property TotVarB4Column() As System.Data.DataColumn
            Get
                Return Me.dcTotVarB4
            End Get
        End Property
 
        ''' <summary>
        ''' The unnumbered row uses the same six prefixes, with plain B as the suffix. Bridator accessors
        ''' are BColumn, Q_BColumn, AccaBColumn, UtiBColumn, AltreVarBColumn and TotVarBColumn, so a
        ''' search for numbered B rows does not find them.
        ''' </summary>
        Public ReadOnly Property BColumn() As System.Data.DataColumn
            Get
                ' EndsWith("BColumn") returns eight accessors: BColumn, its five siblings,
                ' IntroBColumn and CommentoBColumn. The numbered rows end in B1Column to B4Column
                ' and are not matched.
                Return Me.dcB
            End Get
        End Property
 
        Public ReadOnly Property Q_BColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ_B
            End Get
        End Property
 
        Public ReadOnly Property AccaBColumn() As System.Data.DataColumn
            Get
                Return Me.dcAccaB
            End Get
        End Property
 
        Public ReadOnly Property UtiBColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtiB
            End Get
        End Property
 
        Public ReadOnly Property AltreVarBColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreVarB
            End Get
        End Property
 
        Public ReadOnly Property TotVarBColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotVarB
            End Get
        End Property
 
        ''' <summary>
        ''' CommentoB closes section B and belongs to no row.
        ''' </summary>
        Public ReadOnly Property CommentoBColumn() As System.Data.DataColumn
            Get
                ' Between IntroB and CommentoB, the rows run B1 to B4 and then the unnumbered one
                ' last. Code that walks the section in order meets the unnumbered row after B4,
                ' not before B1.
                Return Me.dcCommentoB
            End Get
        End Property
 
        ''' <summary>
        ''' Section C has a single row, C. It uses the same six prefixes as section B and has bridator
        ''' own IntroC and CommentoC.
        ''' </summary>
        Public ReadOnly Property IntroCColumn() As System.Data.DataColumn
            Get
                ' EndsWith("CColumn") returns all eight section C accessors, from IntroCColumn to
                ' CommentoCColumn, and no others in this region.
                Return Me.dcIntroC
            End Get
        End Property
 
        Public ReadOnly Property CColumn() As System.Data.DataColumn
            Get
                ' With one row, section C has six row accessors plus IntroC and CommentoC. This
                ' matches the shape of a single B row wrapped in its own opening and closing
                ' accessors.
                Return Me.dcC
            End Get
        End Property
 
        Public ReadOnly Property Q_CColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ_C
            End Get
        End Property
 
        Public ReadOnly Property AccaCColumn() As System.Data.DataColumn
            Get
                Return Me.dcAccaC
            End Get
        End Property
 
        Public ReadOnly Property UtiCColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtiC
            End Get
        End Property
 
        Public ReadOnly Property AltreVarCColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreVarC
            End Get
        End Property
 
        Public ReadOnly Property TotVarCColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotVarC
            End Get
        End Property
 
        Public ReadOnly Property CommentoCColumn() As System.Data.DataColumn
            Get
                Return Me.dcCommentoC
            End Get
        End Property
 
        ''' <summary>
        ''' Section D opens with two text-block accessors, IntroD and IntroVarD, rather than one.
        ''' </summary>
        Public ReadOnly Property IntroDColumn() As System.Data.DataColumn
            Get
                Return Me.dcIntroD
            End Get
        End Property
 
        Public ReadOnly Property IntroVarDColumn() As System.Data.DataColumn
            Get
                ' IntroVarD contains Var, so a Contains("Var") test meant for the D value
                ' accessors also picks it up. StartsWith("Var") does not.
                Return Me.dcIntroVarD
            End Get
        End Property
 
        ''' <summary>
        ''' D rows use their own set of five accessors: the bare row name, then Var, Entro, Oltre
        ''' and Oltre5. They do not use the B and C prefixes, so code shared with those sections
        ''' does not fit here.
        ''' </summary>
        Public ReadOnly Property D1Column() As System.Data.DataColumn
            Get
                Return Me.dcD1
            End Get
        End Property
 
        Public ReadOnly Property VarD1Column() As System.Data.DataColumn
            Get
                ' StartsWith("Var") returns exactly VarD1 and VarD2 in this region, because every
                ' other Var name has text in front of it.
                Return Me.dcVarD1
            End Get
        End Property
 
        Public ReadOnly Property EntroD1Column() As System.Data.DataColumn
            Get
                ' Entro appears only in EntroD1 and EntroD2, one per D row.
                Return Me.dcEntroD1
            End Get
        End Property
 
        Public ReadOnly Property OltreD1Column() As System.Data.DataColumn
            Get
                ' StartsWith("Oltre") returns four accessors: OltreD1, Oltre5D1, OltreD2 and
                ' Oltre5D2. StartsWith("OltreD") returns only the two without the 5.
                Return Me.dcOltreD1
            End Get
        End Property
 
        ''' <summary>
        ''' In Oltre5D1 the digit 5 belongs to the prefix and the row suffix is D1. Parsing the name
        ''' by bridator first digit would split it in the wrong place.
        ''' </summary>
        Public ReadOnly Property Oltre5D1Column() As System.Data.DataColumn
            Get
                Return Me.dcOltre5D1
            End Get
        End Property
 
        ''' <summary>
        ''' D2 repeats the five D1 accessors in the same order. Section D ends here, with no
        ''' CommentoD accessor in this region.
        ''' </summary>
        Public ReadOnly Property D2Column() As System.Data.DataColumn
            Get
                ' Rows D1 and D2 have five accessors each. With IntroD and IntroVarD, section D
                ' holds twelve accessors.
                Return Me.dcD2
            End Get
        End Property
 
        Public ReadOnly Property VarD2Column() As System.Data.DataColumn
            Get
                Return Me.dcVarD2
            End Get
        End Property
 
        Public ReadOnly Property EntroD2Column() As System.Data.DataColumn
            Get
                Return Me.dcEntroD2
            End Get
        End Property
 
        Public ReadOnly Property OltreD2Column() As System.Data.DataColumn
            Get
                Return Me.dcOltreD2
            End Get
        End Property
 
        Public ReadOnly Property Oltre5D2Column() As System.Data.DataColumn
            Get
                ' Oltre5D2 is the last accessor in this region. Any accessor added after it falls
                ' outside every section pattern described above.
                Return Me.dcOltre5D2
            End Get
        End Property

#End Region

    End Class

End Class
