' Typed accessors for one row of the ds760_199 data set, with one property per column. Each getter
' passes the cell reached through the table reference dt760_199 to a DataRowBase helper picked by
' type (GetFieldlong, GetFieldString, GetFieldInt or GetFieldShort), together with the column's
' name. Each setter hands the same cell, the new value and the column name to SetField. Most Long
' columns come as a pair: a read/write property and a read-only overload that takes a Boolean flag
' and forwards it to GetFieldlong as a third argument. With Option Strict Off, implicit narrowing
' conversions compile, so a type mismatch shows up only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

#Region "Private members"
#End Region

        ''' <summary>
        ''' Read-only overload: the flag is forwarded unchanged as GetFieldlong's third argument, so
        ''' whatever it changes in the returned Long is decided by that helper, not here; a call
        ''' looks like row.S531Personale(True).
        ''' </summary>
        Public Overloads ReadOnly Property S531Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S531PersonaleColumn), dt760_199.S531PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Parameterless read/write form of the pair; VB overload resolution picks this one when no
        ''' argument is given, and it is the only one of the two that can be assigned.
        ''' </summary>
        Public Overloads Property S531Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S531AmmortamentiColumn), dt760_199.S531AmmortamentiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S531AmmortamentiColumn), Value, dt760_199.S531AmmortamentiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same cell and column name as the getter above, with only the extra Boolean forwarded;
        ''' because it is ReadOnly, row.S531Ammortamenti(True) = x does not compile.
        ''' </summary>
        Public Overloads ReadOnly Property S531Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S531AmmortamentiColumn), dt760_199.S531AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write plus flag-overload pattern as S531Ammortamenti, bound to the AltriCosti
        ''' column.
        ''' </summary>
        Public Overloads Property S531AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S531AltriCostiColumn), dt760_199.S531AltriCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S531AltriCostiColumn), Value, dt760_199.S531AltriCostiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S531AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S531AltriCostiColumn), dt760_199.S531AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern again for CostiExtra; each property of the pair reads the same cell, so
        ''' both always see the same stored value.
        ''' </summary>
        Public Overloads Property S531CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S531CostiExtraColumn), dt760_199.S531CostiExtraColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S531CostiExtraColumn), Value, dt760_199.S531CostiExtraColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S531CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S531CostiExtraColumn), dt760_199.S531CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns have a single signature, so no Overloads keyword and no flag variant;
        ''' reads go through GetFieldString and writes through the same SetField call used for
        ''' numbers.
        ''' </summary>
        Public Property S531CodFisForn() As String
            Get
                Return GetFieldString(Me(dt760_199.S531CodFisFornColumn), dt760_199.S531CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S531CodFisFornColumn), Value, dt760_199.S531CodFisFornColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another plain string accessor; the value is not checked or reformatted here before being
        ''' handed to SetField.
        ''' </summary>
        Public Property S531Comma10b() As String
            Get
                Return GetFieldString(Me(dt760_199.S531Comma10bColumn), dt760_199.S531Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S531Comma10bColumn), Value, dt760_199.S531Comma10bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S532 group: the same accessors as the S531 group plus this Beni pair, each bound to its
        ''' own S532 column, so a change to one group does not affect the other.
        ''' </summary>
        Public Overloads Property S532Beni() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532BeniColumn), dt760_199.S532BeniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S532BeniColumn), Value, dt760_199.S532BeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for Beni; like every flag overload here it has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property S532Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532BeniColumn), dt760_199.S532BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S532 Personale pair; here both the read/write form and the flag overload are present.
        ''' </summary>
        Public Overloads Property S532Personale() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532PersonaleColumn), dt760_199.S532PersonaleColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S532PersonaleColumn), Value, dt760_199.S532PersonaleColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S532Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532PersonaleColumn), dt760_199.S532PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ammortamenti pair for the S532 group, built like its S531 counterpart.
        ''' </summary>
        Public Overloads Property S532Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532AmmortamentiColumn), dt760_199.S532AmmortamentiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S532AmmortamentiColumn), Value, dt760_199.S532AmmortamentiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S532Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532AmmortamentiColumn), dt760_199.S532AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriCosti pair for the S532 group.
        ''' </summary>
        Public Overloads Property S532AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532AltriCostiColumn), dt760_199.S532AltriCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S532AltriCostiColumn), Value, dt760_199.S532AltriCostiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S532AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532AltriCostiColumn), dt760_199.S532AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CostiExtra pair for the S532 group.
        ''' </summary>
        Public Overloads Property S532CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532CostiExtraColumn), dt760_199.S532CostiExtraColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S532CostiExtraColumn), Value, dt760_199.S532CostiExtraColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S532CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S532CostiExtraColumn), dt760_199.S532CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Supplier code string for the S532 group, via GetFieldString.
        ''' </summary>
        Public Property S532CodFisForn() As String
            Get
                Return GetFieldString(Me(dt760_199.S532CodFisFornColumn), dt760_199.S532CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S532CodFisFornColumn), Value, dt760_199.S532CodFisFornColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last string accessor of the S532 group.
        ''' </summary>
        Public Property S532Comma10b() As String
            Get
                Return GetFieldString(Me(dt760_199.S532Comma10bColumn), dt760_199.S532Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S532Comma10bColumn), Value, dt760_199.S532Comma10bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ columns are typed Integer, not Long, and are read through GetFieldInt; none of them
        ''' has a Boolean overload.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_199.Sys_IdentityColumn), dt760_199.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_199.Sys_IdentityColumn), Value, dt760_199.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Integer pattern as Sys_Identity; the setter passes an Integer to SetField, so
        ''' overload resolution there may differ from the Long setters.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_199.Sys_ProcessIdColumn), dt760_199.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_199.Sys_ProcessIdColumn), Value, dt760_199.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor built exactly like the other two Sys_ properties.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_199.Sys_UserNumberColumn), dt760_199.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_199.Sys_UserNumberColumn), Value, dt760_199.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S46 columns go back to the Long pair pattern with a read-only flag overload.
        ''' </summary>
        Public Overloads Property S46MisLim() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S46MisLimColumn), dt760_199.S46MisLimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S46MisLimColumn), Value, dt760_199.S46MisLimColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S46MisLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S46MisLimColumn), dt760_199.S46MisLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second S46 Long pair, same shape as S46MisLim.
        ''' </summary>
        Public Overloads Property S46MisPiena() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S46MisPienaColumn), dt760_199.S46MisPienaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S46MisPienaColumn), Value, dt760_199.S46MisPienaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S46MisPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S46MisPienaColumn), dt760_199.S46MisPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Single string accessor; unlike the neighbouring Long columns it has no flag variant.
        ''' </summary>
        Public Property S113_Tuir113() As String
            Get
                Return GetFieldString(Me(dt760_199.S113_Tuir113Column), dt760_199.S113_Tuir113Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S113_Tuir113Column), Value, dt760_199.S113_Tuir113Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair for the S113 group, built like the S531 and S532 pairs.
        ''' </summary>
        Public Overloads Property S113_RecACEInn() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S113_RecACEInnColumn), dt760_199.S113_RecACEInnColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S113_RecACEInnColumn), Value, dt760_199.S113_RecACEInnColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S113_RecACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S113_RecACEInnColumn), dt760_199.S113_RecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column read through GetFieldString and written through SetField.
        ''' </summary>
        Public Property S113_ParIva() As String
            Get
                Return GetFieldString(Me(dt760_199.S113_ParIvaColumn), dt760_199.S113_ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S113_ParIvaColumn), Value, dt760_199.S113_ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only Short-typed accessor in the row: reads use GetFieldShort and writes pass a Short,
        ''' so assigning a wider value from a caller relies on an implicit narrowing conversion that
        ''' can overflow at run time under Option Strict Off.
        ''' </summary>
        Public Property S114_Tuir114() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S114_Tuir114Column), dt760_199.S114_Tuir114Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S114_Tuir114Column), Value, dt760_199.S114_Tuir114Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Final Long pair; the flag overload below reads the same S114_RecACEInn_c3A cell.
        ''' </summary>
        Public Overloads Property S114_RecACEInn_c3A() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S114_RecACEInn_c3AColumn), dt760_199.S114_RecACEInn_c3AColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S114_RecACEInn_c3AColumn), Value, dt760_199.S114_RecACEInn_c3AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S114_RecACEInn_c3A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S114_RecACEInn_c3AColumn), dt760_199.S114_RecACEInn_c3AColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
