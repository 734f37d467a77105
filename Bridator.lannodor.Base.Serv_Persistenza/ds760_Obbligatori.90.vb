Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase


        ''' <summary>
        ''' Each amount comes as a pair: this read/write property with no argument, and a ReadOnly
        ''' overload taking bolNegative. Both must name the same column, so a renamed or added
        ''' column means changing the column reference and bridator ColumnName in both together.
        ''' </summary>
        Public Property ImpSos21_Q09_3() As Decimal
            Get
                ' The cell is fetched through the DataColumn object rather than by name. The name
                ' is passed only as text for the helper, so the two arguments must stay in step by
                ' hand.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q09_3Column), dt760_032.ImpSos21_Q09_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' The helper receives the current cell value, the new value and the column name.
                ' This class checks nothing itself, so any rule applied on write comes from
                ' SetField.
                SetField(Me(dt760_032.ImpSos21_Q09_3Column), Value, dt760_032.ImpSos21_Q09_3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' bolNegative is only forwarded to GetFieldDec. This overload has no setter, so an
        ''' assignment such as ImpSos21_Q09_3(True) = x does not compile; writes go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property ImpSos21_Q09_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q09_3Column), dt760_032.ImpSos21_Q09_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos21_Q14_3() As Decimal
            Get
                ' Me(column) is the DataRow indexer keyed by a DataColumn object. It throws if
                ' that column does not belong to this row's table, or if the row has been deleted,
                ' before GetFieldDec is ever reached.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q14_3Column), dt760_032.ImpSos21_Q14_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter assigns nothing itself, so the cell changes only by way of SetField.
                ' If that parameter is declared ByRef, VB copies the result back through the row
                ' indexer once the call returns.
                SetField(Me(dt760_032.ImpSos21_Q14_3Column), Value, dt760_032.ImpSos21_Q14_3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling this with False may not match the parameterless getter. That one calls the
        ''' two-argument GetFieldDec and this one the three-argument form, so any difference lies in
        ''' how that helper defaults the flag.
        ''' </summary>
        Public ReadOnly Property ImpSos21_Q14_3(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The raw cell object, the column name and the flag are passed in that order, and
                ' the result is whatever GetFieldDec returns for those three arguments.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q14_3Column), dt760_032.ImpSos21_Q14_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos21_Q19_3() As Decimal
            Get
                ' A DBNull cell reaches GetFieldDec unchanged as an Object, so what an empty
                ' amount reads as is decided by that helper and not by this property.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q19_3Column), dt760_032.ImpSos21_Q19_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is typed Decimal, so it can never be Nothing or DBNull here. For example,
                ' assigning Nothing to this property arrives as 0D, because VB converts Nothing to
                ' the Decimal default before SetField runs.
                SetField(Me(dt760_032.ImpSos21_Q19_3Column), Value, dt760_032.ImpSos21_Q19_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q19_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q19_3Column), dt760_032.ImpSos21_Q19_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a column of bridator own, separate from ImpSos21_Q19_3 despite the shared prefix.
        ''' Reading or writing one never affects the other.
        ''' </summary>
        Public Property ImpSos21_Q19_3Ires() As Decimal
            Get
                ' Both arguments name ImpSos21_Q19_3IresColumn, not the plain Q19 column object,
                ' so the helper receives the Ires value together with the Ires name.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q19_3IresColumn), dt760_032.ImpSos21_Q19_3IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q19_3IresColumn), Value, dt760_032.ImpSos21_Q19_3IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q19_3Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q19_3IresColumn), dt760_032.ImpSos21_Q19_3IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q24 is a plain pair with no companion column. Its getter, setter and Boolean overload
        ''' all go through the table's ImpSos21_Q24_3Column object.
        ''' </summary>
        Public Property ImpSos21_Q24_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q24_3Column), dt760_032.ImpSos21_Q24_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q24_3Column), Value, dt760_032.ImpSos21_Q24_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q24_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q24_3Column), dt760_032.ImpSos21_Q24_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing in the code depends on the order in which these properties are declared, since
        ''' each one resolves its own column by object rather than by position.
        ''' </summary>
        Public Property ImpSos21_Q52_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q52_3Column), dt760_032.ImpSos21_Q52_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' With Option Strict Off in force, the Object returned by Me(column) is passed
                ' without an explicit cast. A mismatch between SetField's parameter types and the
                ' cell's content would surface only at run time.
                SetField(Me(dt760_032.ImpSos21_Q52_3Column), Value, dt760_032.ImpSos21_Q52_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q52_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q52_3Column), dt760_032.ImpSos21_Q52_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q58, Q60 and Q61 share only the naming scheme. No member here reads one of them to
        ''' compute another.
        ''' </summary>
        Public Property ImpSos21_Q58_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q58_3Column), dt760_032.ImpSos21_Q58_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q58_3Column), Value, dt760_032.ImpSos21_Q58_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q58_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q58_3Column), dt760_032.ImpSos21_Q58_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos21_Q60_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q60_3Column), dt760_032.ImpSos21_Q60_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q60_3Column), Value, dt760_032.ImpSos21_Q60_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q60_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q60_3Column), dt760_032.ImpSos21_Q60_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos21_Q61_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q61_3Column), dt760_032.ImpSos21_Q61_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q61_3Column), Value, dt760_032.ImpSos21_Q61_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q61_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q61_3Column), dt760_032.ImpSos21_Q61_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sup and Inf are separate columns with independent setters, so writing one leaves the
        ''' other as it was.
        ''' </summary>
        Public Property ImpSos21_Q92_3_Sup() As Decimal
            Get
                ' Each amount names its column object six times: twice in the getter, twice in the
                ' setter and twice in the Boolean overload. A copy of this block for another
                ' column must change all six.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q92_3_SupColumn), dt760_032.ImpSos21_Q92_3_SupColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q92_3_SupColumn), Value, dt760_032.ImpSos21_Q92_3_SupColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q92_3_Sup(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q92_3_SupColumn), dt760_032.ImpSos21_Q92_3_SupColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Inf mirrors Sup, with ImpSos21_Q92_3_InfColumn used in every one of its six column
        ''' references.
        ''' </summary>
        Public Property ImpSos21_Q92_3_Inf() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q92_3_InfColumn), dt760_032.ImpSos21_Q92_3_InfColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q92_3_InfColumn), Value, dt760_032.ImpSos21_Q92_3_InfColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q92_3_Inf(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q92_3_InfColumn), dt760_032.ImpSos21_Q92_3_InfColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q102 and Q103 are numbered next to each other but map to two distinct columns, each with
        ''' its own getter, setter and Boolean overload.
        ''' </summary>
        Public Property ImpSos21_Q102_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q102_3Column), dt760_032.ImpSos21_Q102_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q102_3Column), Value, dt760_032.ImpSos21_Q102_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q102_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q102_3Column), dt760_032.ImpSos21_Q102_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos21_Q103_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q103_3Column), dt760_032.ImpSos21_Q103_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q103_3Column), Value, dt760_032.ImpSos21_Q103_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q103_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q103_3Column), dt760_032.ImpSos21_Q103_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos21_Q110_3() As Decimal
            Get
                ' Q110 is the last numbered line amount. After it come the suffixed MIII columns
                ' and then the total.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q110_3Column), dt760_032.ImpSos21_Q110_3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q110_3Column), Value, dt760_032.ImpSos21_Q110_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q110_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q110_3Column), dt760_032.ImpSos21_Q110_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Giu and Nov are separate columns as well. Nothing here ties one to the other or to the
        ''' total below.
        ''' </summary>
        Public Property ImpSos21_MIII_3_Giu() As Decimal
            Get
                ' The Giu amount follows the same read path as the line amounts: raw cell, column
                ' name, then GetFieldDec. The suffix only selects which column object is read.
                Return GetFieldDec(Me(dt760_032.ImpSos21_MIII_3_GiuColumn), dt760_032.ImpSos21_MIII_3_GiuColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_MIII_3_GiuColumn), Value, dt760_032.ImpSos21_MIII_3_GiuColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_MIII_3_Giu(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_MIII_3_GiuColumn), dt760_032.ImpSos21_MIII_3_GiuColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos21_MIII_3_Nov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_MIII_3_NovColumn), dt760_032.ImpSos21_MIII_3_NovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos21_MIII_3_NovColumn), Value, dt760_032.ImpSos21_MIII_3_NovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every Boolean overload here, this one has no Set block. Passing the flag therefore
        ''' always takes the read-only path through GetFieldDec's three-argument form.
        ''' </summary>
        Public ReadOnly Property ImpSos21_MIII_3_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_MIII_3_NovColumn), dt760_032.ImpSos21_MIII_3_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total is stored like every other amount. No setter in this class touches a column
        ''' other than bridator own, so changing a line or an instalment never updates this total. The
        ''' two can disagree unless the caller writes both.
        ''' </summary>
        Public Property TR3IIIRataTot_21() As Decimal
            Get
                ' Reading the total performs no addition. For example, with Giu at 100 and Nov at
                ' 50 it still returns the stored cell, which is 150 only if a caller wrote 150.
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_21Column), dt760_032.TR3IIIRataTot_21Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter takes Value exactly as given. A caller that sets Giu and Nov and then
                ' writes this total keeps the three in step only by computing the total from the
                ' values it has just stored.
                SetField(Me(dt760_032.TR3IIIRataTot_21Column), Value, dt760_032.TR3IIIRataTot_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_21(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative reaches GetFieldDec exactly as it does for the line amounts, so the
                ' total is read with the same flag handling as any other column in this row.
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_21Column), dt760_032.TR3IIIRataTot_21Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
