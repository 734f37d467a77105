Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region "Row access"

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_034Row
        Inherits DataRowBase

#Region "I_ImpSosQ48Saldo"
        '''<summary>
        '''Get or set value of I_ImpSosQ48Saldo (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ48Saldo() As Decimal
            Get
                ' The parameterless getter always passes False as the negative flag. Code that
                ' needs the other treatment of negative amounts must call the overload that
                ' takes bolNegative; the two reads differ only in that flag.
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ48SaldoColumn), _
                                    dt760_034.I_ImpSosQ48SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter takes no negative flag, so the choice about negative amounts
                ' exists only when reading. The setter passes on whatever Value it receives.
                SetField(Item(dt760_034.I_ImpSosQ48SaldoColumn), Value, dt760_034.I_ImpSosQ48SaldoColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ48Saldo (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ48Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The overload has a parameter, so it is read-only; writes always go through
                ' the parameterless property. Both read the same column with the same call, so
                ' for a given row they differ only in the bolNegative argument.
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ48SaldoColumn), _
                                    dt760_034.I_ImpSosQ48SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ48IAcc"
        '''<summary>
        '''Get or set value of I_ImpSosQ48IAcc (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ48IAcc() As Decimal
            Get
                ' The getter, setter and flag overload of each field must all name the same
                ' column. If a block is copied and only some of the references are changed,
                ' one property name would read one column and write another.
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ48IAccColumn), _
                                    dt760_034.I_ImpSosQ48IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ48IAccColumn), Value, dt760_034.I_ImpSosQ48IAccColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ48IAcc (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ48IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ48IAccColumn), _
                                    dt760_034.I_ImpSosQ48IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ49Saldo"
        '''<summary>
        '''Get or set value of I_ImpSosQ49Saldo (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ49Saldo() As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ49SaldoColumn), _
                                    dt760_034.I_ImpSosQ49SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ49SaldoColumn), Value, dt760_034.I_ImpSosQ49SaldoColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ49Saldo (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ49Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ49SaldoColumn), _
                                    dt760_034.I_ImpSosQ49SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ49IAcc"
        '''<summary>
        '''Get or set value of I_ImpSosQ49IAcc (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ49IAcc() As Decimal
            Get
                ' Q48 and Q49 each have a Saldo and an IAcc column. Keep the pairs matched
                ' when editing, because the names differ by one character.
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ49IAccColumn), _
                                    dt760_034.I_ImpSosQ49IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ49IAccColumn), Value, dt760_034.I_ImpSosQ49IAccColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ49IAcc (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ49IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ49IAccColumn), _
                                    dt760_034.I_ImpSosQ49IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ52"
        '''<summary>
        '''Get or set value of I_ImpSosQ52 (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ52() As Decimal
            Get
                ' As with every field here, the value is exposed as Decimal whatever the
                ' column is named. A caller assigning an Integer or Double relies on an
                ' implicit widening or narrowing to Decimal.
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ52Column), _
                                    dt760_034.I_ImpSosQ52Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ52Column), Value, dt760_034.I_ImpSosQ52Column.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ52 (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ52(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ52Column), _
                                    dt760_034.I_ImpSosQ52Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ53"
        '''<summary>
        '''Get or set value of I_ImpSosQ53 (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ53() As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ53Column), _
                                    dt760_034.I_ImpSosQ53Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ53Column), Value, dt760_034.I_ImpSosQ53Column.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ53 (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ53(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ53Column), _
                                    dt760_034.I_ImpSosQ53Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ58IRata"
        '''<summary>
        '''Get or set value of I_ImpSosQ58IRata (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ58IRata() As Decimal
            Get
                ' The three IRata fields (Q58, Q60, Q61) share the same access pattern. Only
                ' the column reference distinguishes them.
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ58IRataColumn), _
                                    dt760_034.I_ImpSosQ58IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ58IRataColumn), Value, dt760_034.I_ImpSosQ58IRataColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ58IRata (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ58IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ58IRataColumn), _
                                    dt760_034.I_ImpSosQ58IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ60IRata"
        '''<summary>
        '''Get or set value of I_ImpSosQ60IRata (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ60IRata() As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ60IRataColumn), _
                                    dt760_034.I_ImpSosQ60IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ60IRataColumn), Value, dt760_034.I_ImpSosQ60IRataColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ60IRata (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ60IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ60IRataColumn), _
                                    dt760_034.I_ImpSosQ60IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ61IRata"
        '''<summary>
        '''Get or set value of I_ImpSosQ61IRata (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ61IRata() As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ61IRataColumn), _
                                    dt760_034.I_ImpSosQ61IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ61IRataColumn), Value, dt760_034.I_ImpSosQ61IRataColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ61IRata (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ61IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ61IRataColumn), _
                                    dt760_034.I_ImpSosQ61IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ69Cod1"
        '''<summary>
        '''Get or set value of I_ImpSosQ69Cod1 (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ69Cod1() As Decimal
            Get
                ' This field is typed Decimal like the others, despite bridator name, and is read
                ' and written through the same decimal helpers.
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ69Cod1Column), _
                                    dt760_034.I_ImpSosQ69Cod1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ69Cod1Column), Value, dt760_034.I_ImpSosQ69Cod1Column.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ69Cod1 (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ69Cod1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ69Cod1Column), _
                                    dt760_034.I_ImpSosQ69Cod1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ62Saldo"
        '''<summary>
        '''Get or set value of I_ImpSosQ62Saldo (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ62Saldo() As Decimal
            Get
                ' The order of the properties in this class has no effect on the column order
                ' of the table. Properties can be moved or regrouped without changing how the
                ' table is laid out.
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ62SaldoColumn), _
                                    dt760_034.I_ImpSosQ62SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ62SaldoColumn), Value, dt760_034.I_ImpSosQ62SaldoColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ62Saldo (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ62Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ62SaldoColumn), _
                                    dt760_034.I_ImpSosQ62SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosQ43Saldo"
        '''<summary>
        '''Get or set value of I_ImpSosQ43Saldo (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosQ43Saldo() As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ43SaldoColumn), _
                                    dt760_034.I_ImpSosQ43SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosQ43SaldoColumn), Value, dt760_034.I_ImpSosQ43SaldoColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosQ43Saldo (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosQ43Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosQ43SaldoColumn), _
                                    dt760_034.I_ImpSosQ43SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosNoleggio"
        '''<summary>
        '''Get or set value of I_ImpSosNoleggio (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosNoleggio() As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosNoleggioColumn), _
                                    dt760_034.I_ImpSosNoleggioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosNoleggioColumn), Value, dt760_034.I_ImpSosNoleggioColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosNoleggio (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosNoleggio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosNoleggioColumn), _
                                    dt760_034.I_ImpSosNoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_RiconosciQ92IRata"
        '''<summary>
        '''Get or set value of I_RiconosciQ92IRata (Field). Input, Output
        '''</summary>
        Public Property I_RiconosciQ92IRata() As Decimal
            Get
                ' This field and I_AffrancaQ93IRata below do not use the ImpSos prefix. They
                ' are still plain decimal columns, handled exactly like the suspended amounts.
                Return GetFieldDec(Item(dt760_034.I_RiconosciQ92IRataColumn), _
                                    dt760_034.I_RiconosciQ92IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_RiconosciQ92IRataColumn), Value, dt760_034.I_RiconosciQ92IRataColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_RiconosciQ92IRata (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_RiconosciQ92IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_RiconosciQ92IRataColumn), _
                                    dt760_034.I_RiconosciQ92IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_AffrancaQ93IRata"
        '''<summary>
        '''Get or set value of I_AffrancaQ93IRata (Field). Input, Output
        '''</summary>
        Public Property I_AffrancaQ93IRata() As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_AffrancaQ93IRataColumn), _
                                    dt760_034.I_AffrancaQ93IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_AffrancaQ93IRataColumn), Value, dt760_034.I_AffrancaQ93IRataColumn.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_AffrancaQ93IRata (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_AffrancaQ93IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_AffrancaQ93IRataColumn), _
                                    dt760_034.I_AffrancaQ93IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosT29"
        '''<summary>
        '''Get or set value of I_ImpSosT29 (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosT29() As Decimal
            Get
                ' The T fields follow the same rules as the Q fields: the default read passes
                ' False, the overload passes the caller's flag, and the setter takes no flag.
                Return GetFieldDec(Item(dt760_034.I_ImpSosT29Column), _
                                    dt760_034.I_ImpSosT29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosT29Column), Value, dt760_034.I_ImpSosT29Column.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosT29 (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosT29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosT29Column), _
                                    dt760_034.I_ImpSosT29Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "I_ImpSosT10"
        '''<summary>
        '''Get or set value of I_ImpSosT10 (Field). Input, Output
        '''</summary>
        Public Property I_ImpSosT10() As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosT10Column), _
                                    dt760_034.I_ImpSosT10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_034.I_ImpSosT10Column), Value, dt760_034.I_ImpSosT10Column.ColumnName)
            End Set
        End Property

        '''<summary> 
        '''Get value of I_ImpSosT10 (Field). Input, Output
        '''</summary>
        Public ReadOnly Property I_ImpSosT10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_034.I_ImpSosT10Column), _
                                    dt760_034.I_ImpSosT10Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class
#End Region

End Class
