' Exposes each column of a ds760_168 row as a Long property built on the GetFieldlong and SetField
' helpers. Every field has the same shape. A read-write property's getter hands the row's current
' cell, the column name and False to GetFieldlong, and its setter hands the new value and column
' name to SetField. A read-only overload forwards a caller-chosen flag in place of False. All
' column objects come from the Column members of dt760_168, so that member must be set before any
' property is read or written. Both classes are declared Partial, so these properties merge with
' any other declarations of the same classes at compile time.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_168
    Inherits DataSetBase

    Partial Public Class _760_168Row
        Inherits DataRowBase

        ''' <summary>
        ''' The plain form reads and writes the column as a Long. Bridator getter is the same call as the
        ''' Boolean overload with False, so both forms always agree when the flag is False.
        ''' </summary>
        Public Property S291PerPrec2() As Long
            Get
                ' The cell is fetched through the row's default indexer with the column object,
                ' and the name is read off that same object. The value and the name handed to
                ' GetFieldlong therefore always refer to one column.
                Return GetFieldlong(Me(dt760_168.S291PerPrec2Column), dt760_168.S291PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes no flag, so the bolNegative choice exists only on the read
                ' side. Whatever GetFieldlong does with the flag, every write goes through this
                ' single SetField path.
                SetField(Me(dt760_168.S291PerPrec2Column), value, dt760_168.S291PerPrec2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks this overload when an argument is given, so row.S291PerPrec2(True)
        ''' lands here and row.S291PerPrec2 lands on the plain form. It has no setter, so it cannot
        ''' be the target of an assignment, and writes must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property S291PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded untouched, with no default and no validation in this
                ' class; its effect on the returned Long is decided entirely inside GetFieldlong.
                Return GetFieldlong(Me(dt760_168.S291PerPrec2Column), dt760_168.S291PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as S291PerPrec2, on bridator own column. When adding a field, copy a whole block
        ''' and rename all four column references together.
        ''' </summary>
        Public Property S291PerPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_168.S291PerPrecColumn), dt760_168.S291PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.S291PerPrecColumn), value, dt760_168.S291PerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.S291PerPrecColumn), dt760_168.S291PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S291Periodo is a separate column. Nothing in this class derives it from S291PerPrec or
        ''' S291PerPrec2, so each of the three must be set on its own.
        ''' </summary>
        Public Property S291Periodo() As Long
            Get
                Return GetFieldlong(Me(dt760_168.S291PeriodoColumn), dt760_168.S291PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.S291PeriodoColumn), value, dt760_168.S291PeriodoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.S291PeriodoColumn), dt760_168.S291PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property name matches its backing member with Column appended, here GN16TotElimBarr
        ''' and GN16TotElimBarrColumn. That convention holds for every block in the class and is the
        ''' quickest way to find a field's column.
        ''' </summary>
        Public Property GN16TotElimBarr() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN16TotElimBarrColumn), dt760_168.GN16TotElimBarrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.GN16TotElimBarrColumn), value, dt760_168.GN16TotElimBarrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN16TotElimBarr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN16TotElimBarrColumn), dt760_168.GN16TotElimBarrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tot_S1_Cod2H and Tot_S1_Cod2L sit side by side but are two separate columns. Writing one
        ''' leaves the other untouched, since each setter targets only its own Column member.
        ''' </summary>
        Public Property Tot_S1_Cod2H() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_Cod2HColumn), dt760_168.Tot_S1_Cod2HColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_Cod2HColumn), value, dt760_168.Tot_S1_Cod2HColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod2H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_Cod2HColumn), dt760_168.Tot_S1_Cod2HColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod2L() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_Cod2LColumn), dt760_168.Tot_S1_Cod2LColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_Cod2LColumn), value, dt760_168.Tot_S1_Cod2LColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod2L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_Cod2LColumn), dt760_168.Tot_S1_Cod2LColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The same H and L pairing repeats for Cod3. Declaration order carries no meaning to the
        ''' code, because each property finds its cell by column object rather than by position.
        ''' </summary>
        Public Property Tot_S1_Cod3H() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_Cod3HColumn), dt760_168.Tot_S1_Cod3HColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_Cod3HColumn), value, dt760_168.Tot_S1_Cod3HColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod3H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_Cod3HColumn), dt760_168.Tot_S1_Cod3HColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod3L() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_Cod3LColumn), dt760_168.Tot_S1_Cod3LColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_Cod3LColumn), value, dt760_168.Tot_S1_Cod3LColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod3L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_Cod3LColumn), dt760_168.Tot_S1_Cod3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the Tot_S1 suffixes are a letter and a digit and are not contiguous. No code
        ''' here iterates over them, so adding or removing one touches only its own block.
        ''' </summary>
        Public Property Tot_S1_CodG5() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodG5Column), dt760_168.Tot_S1_CodG5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodG5Column), value, dt760_168.Tot_S1_CodG5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodG5Column), dt760_168.Tot_S1_CodG5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodG6() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodG6Column), dt760_168.Tot_S1_CodG6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodG6Column), value, dt760_168.Tot_S1_CodG6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodG6Column), dt760_168.Tot_S1_CodG6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every field is a Long, a 64-bit signed integer. Assigning an Integer widens implicitly,
        ''' but reading into an Integer from a file with Option Strict On needs an explicit
        ''' conversion.
        ''' </summary>
        Public Property Tot_S1_CodG8() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodG8Column), dt760_168.Tot_S1_CodG8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodG8Column), value, dt760_168.Tot_S1_CodG8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodG8Column), dt760_168.Tot_S1_CodG8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH1() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH1Column), dt760_168.Tot_S1_CodH1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodH1Column), value, dt760_168.Tot_S1_CodH1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH1Column), dt760_168.Tot_S1_CodH1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH3() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH3Column), dt760_168.Tot_S1_CodH3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodH3Column), value, dt760_168.Tot_S1_CodH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH3Column), dt760_168.Tot_S1_CodH3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each getter reads the Column member of dt760_168 twice per call, once for the cell and
        ''' once for the name. That member must therefore be usable on every access, not only when
        ''' the row is created.
        ''' </summary>
        Public Property Tot_S1_CodH4() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH4Column), dt760_168.Tot_S1_CodH4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodH4Column), value, dt760_168.Tot_S1_CodH4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH4Column), dt760_168.Tot_S1_CodH4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH5() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH5Column), dt760_168.Tot_S1_CodH5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodH5Column), value, dt760_168.Tot_S1_CodH5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH5Column), dt760_168.Tot_S1_CodH5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A wrong column object in any one of these calls would also supply that wrong column's
        ''' name. Such a mistake shows up as a read or write on the other column, never as a name
        ''' mismatch.
        ''' </summary>
        Public Property Tot_S1_CodH8() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH8Column), dt760_168.Tot_S1_CodH8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodH8Column), value, dt760_168.Tot_S1_CodH8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH8Column), dt760_168.Tot_S1_CodH8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH9() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH9Column), dt760_168.Tot_S1_CodH9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_168.Tot_S1_CodH9Column), value, dt760_168.Tot_S1_CodH9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' In every block, including this one, the bolNegative form is a getter only, so no write
        ''' path takes the flag.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodH9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodH9Column), dt760_168.Tot_S1_CodH9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last field of the row. A new column needs bridator matching Column member on
        ''' _760_168DataTable, or this class does not compile.
        ''' </summary>
        Public Property Tot_S1_CodI1() As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodI1Column), dt760_168.Tot_S1_CodI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the value as a Long with no range or sign check in this property;
                ' any checking or conversion happens inside SetField.
                SetField(Me(dt760_168.Tot_S1_CodI1Column), value, dt760_168.Tot_S1_CodI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodI1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.Tot_S1_CodI1Column), dt760_168.Tot_S1_CodI1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
