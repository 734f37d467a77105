' Gives typed Long access to the cells of one row of the ds760_029 data set, with one property per
' column referenced through dt760_029. Each read goes through the base row's GetFieldlong, which
' is handed the current cell value, the column's name and a Boolean flag. Each write goes through
' SetField, which is handed the cell value, the new value and the column name, so any conversion
' or null handling lives in those base methods. Every column has a read-write property that always
' passes False as the flag, plus a read-only overload that lets the caller choose the flag.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reading N10Trasp gives the same result as N10Trasp(False), because both pass the same
        ''' cell, the same column name and a False flag.
        ''' </summary>
        Public Property N10Trasp() As Long
            Get
                ' The cell is looked up by column object, and the name argument is that same
                ' column's ColumnName, so both refer to one column. Keep them in step if the
                ' column reference is ever changed.
                Return Me.GetFieldlong(Me(dt760_029.N10TraspColumn), dt760_029.N10TraspColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter does no validation of its own. Any check on the new value, or any
                ' tracking of the change, is left to SetField.
                Me.SetField(Me(dt760_029.N10TraspColumn), Value, dt760_029.N10TraspColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This ReadOnly overload can sit beside the read-write property because it takes a
        ''' parameter. It has no setter, so writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property N10Trasp(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's bolNegative is forwarded unchanged to GetFieldlong. That is the
                ' only difference from the parameterless getter.
                Return Me.GetFieldlong(Me(dt760_029.N10TraspColumn), dt760_029.N10TraspColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N10Detr and every later column repeat the N10Trasp pattern exactly, and only the column
        ''' reference differs.
        ''' </summary>
        Public Property N10Detr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10DetrColumn), dt760_029.N10DetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning here writes the N10Detr cell alone, and no other property of this row
                ' is recalculated.
                Me.SetField(Me(dt760_029.N10DetrColumn), Value, dt760_029.N10DetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10Detr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10DetrColumn), dt760_029.N10DetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and the setter must both name N10StartupColumn. If either pointed at another
        ''' column, the property would read one field and write another without any error.
        ''' </summary>
        Public Property N10Startup() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10StartupColumn), dt760_029.N10StartupColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N10StartupColumn), Value, dt760_029.N10StartupColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, N10Startup(True) and N10Startup(False) read the same cell and differ only
        ''' in the flag that GetFieldlong receives.
        ''' </summary>
        Public ReadOnly Property N10Startup(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10StartupColumn), dt760_029.N10StartupColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10ErogLib() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10ErogLibColumn), dt760_029.N10ErogLibColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N10ErogLibColumn), Value, dt760_029.N10ErogLibColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10ErogLib(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10ErogLibColumn), dt760_029.N10ErogLibColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property body uses the member N10DetrArt151Column for both the cell lookup and the
        ''' column name, so that member must exist with exactly this name.
        ''' </summary>
        Public Property N10DetrArt151() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10DetrArt151Column), dt760_029.N10DetrArt151Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N10DetrArt151Column), Value, dt760_029.N10DetrArt151Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10DetrArt151(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10DetrArt151Column), dt760_029.N10DetrArt151Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10VeicElettr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10VeicElettrColumn), dt760_029.N10VeicElettrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N10VeicElettrColumn), Value, dt760_029.N10VeicElettrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10VeicElettr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10VeicElettrColumn), dt760_029.N10VeicElettrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N10OspGalliera is the last N10-prefixed field before the standalone N10 column.
        ''' </summary>
        Public Property N10OspGalliera() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10OspGallieraColumn), dt760_029.N10OspGallieraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N10OspGallieraColumn), Value, dt760_029.N10OspGallieraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10OspGalliera(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10OspGallieraColumn), dt760_029.N10OspGallieraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N10 has bridator own column, separate from the N10-prefixed fields above. Nothing in this
        ''' row derives it from them, so assigning N10Trasp or N10Detr leaves N10 as it was, and
        ''' the caller must set it explicitly.
        ''' </summary>
        Public Property N10() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10Column), dt760_029.N10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N10Column), Value, dt760_029.N10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other columns, N10(True) and N10(False) read the same cell and differ only
        ''' in the flag passed on.
        ''' </summary>
        Public ReadOnly Property N10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N10Column), dt760_029.N10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N11RimbOneri and N11 are separate columns, so writing one leaves the other unchanged.
        ''' </summary>
        Public Property N11RimbOneri() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N11RimbOneriColumn), dt760_029.N11RimbOneriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N11RimbOneriColumn), Value, dt760_029.N11RimbOneriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11RimbOneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N11RimbOneriColumn), dt760_029.N11RimbOneriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N11() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N11Column), dt760_029.N11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N11Column), Value, dt760_029.N11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N11Column), dt760_029.N11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N12 is a single column, with no related fields in this row.
        ''' </summary>
        Public Property N12() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N12Column), dt760_029.N12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N12Column), Value, dt760_029.N12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N12Column), dt760_029.N12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each N13 field reads and writes only bridator own column. Setting one of them never
        ''' touches another, and no value in this class is computed from the others.
        ''' </summary>
        Public Property N13_DaRH19() As Long
            Get
                ' The underscore in N13_DaRH19 and in N13_DaRH19Column is part of both names and
                ' must be kept exactly.
                Return Me.GetFieldlong(Me(dt760_029.N13_DaRH19Column), dt760_029.N13_DaRH19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N13_DaRH19Column), Value, dt760_029.N13_DaRH19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13_DaRH19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13_DaRH19Column), dt760_029.N13_DaRH19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13_DaRL4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13_DaRL4Column), dt760_029.N13_DaRL4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N13_DaRL4Column), Value, dt760_029.N13_DaRL4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13_DaRL4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13_DaRL4Column), dt760_029.N13_DaRL4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N13DiCuiCFC, N13DaRF and N13DiCuiCE have no underscore after N13, unlike N13_DaRH19 and
        ''' N13_DaRL4. Each property name matches its column member exactly as written.
        ''' </summary>
        Public Property N13DiCuiCFC() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13DiCuiCFCColumn), dt760_029.N13DiCuiCFCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N13DiCuiCFCColumn), Value, dt760_029.N13DiCuiCFCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13DiCuiCFC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13DiCuiCFCColumn), dt760_029.N13DiCuiCFCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13DaRFColumn), dt760_029.N13DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N13DaRFColumn), Value, dt760_029.N13DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13DaRFColumn), dt760_029.N13DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13DiCuiCE() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13DiCuiCEColumn), dt760_029.N13DiCuiCEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N13DiCuiCEColumn), Value, dt760_029.N13DiCuiCEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13DiCuiCE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13DiCuiCEColumn), dt760_029.N13DiCuiCEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13Column), dt760_029.N13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N13Column), Value, dt760_029.N13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every other parameterized overload here, this N13 overload is read-only.
        ''' </summary>
        Public ReadOnly Property N13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N13Column), dt760_029.N13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N14_DaRH18 and N14_DaRL4 close the row class, and each uses the same GetFieldlong and
        ''' SetField pair against its own column.
        ''' </summary>
        Public Property N14_DaRH18() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14_DaRH18Column), dt760_029.N14_DaRH18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N14_DaRH18Column), Value, dt760_029.N14_DaRH18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14_DaRH18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14_DaRH18Column), dt760_029.N14_DaRH18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14_DaRL4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14_DaRL4Column), dt760_029.N14_DaRL4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N14_DaRL4Column), Value, dt760_029.N14_DaRL4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This flag-taking form cannot be assigned to, so set N14_DaRL4 through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property N14_DaRL4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14_DaRL4Column), dt760_029.N14_DaRL4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
