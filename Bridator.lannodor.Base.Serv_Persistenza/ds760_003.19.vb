' Exposes the cells of one typed data row as 64-bit Long properties, one pair per column. Each
' read-write property reads by passing the cell value from the row indexer, the column's name and
' the flag False to GetFieldlong, and writes by passing the cell, the new value and the column
' name to SetField. Its read-only overload makes the same read call but forwards a caller-supplied
' flag. The row class keeps no state of its own: every access goes straight to the underlying
' DataRow cell, so calls need no particular order. Option Strict Off lets implicit narrowing
' conversions between the base helpers and Long compile and be checked only at run time.
Option Strict Off
Option Explicit On

Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase


    Partial Public Class _760_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter does not convert the cell itself. It fetches the raw cell object with the row
        ''' indexer Me(column) and passes that object, the column's name and False to GetFieldlong,
        ''' whose result is the property value.
        ''' </summary>
        Public Property ConReddMin() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ConReddMinColumn), dt760_003.ConReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the current cell object, the new Long and the column name to
                ' SetField. Any conversion or check on write therefore happens inside that helper,
                ' not in this property.
                Me.SetField(Me(dt760_003.ConReddMinColumn), Value, dt760_003.ConReddMinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares bridator name with the parameterless property, which VB allows
        ''' because the parameter lists differ. ConReddMin(False) gives the same result as
        ''' ConReddMin. It has no setter, so every write goes through the plain property.
        ''' </summary>
        Public ReadOnly Property ConReddMin(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative goes through unchanged as the third argument. This overload adds no
                ' logic of its own, so what True changes is decided entirely by GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_003.ConReddMinColumn), dt760_003.ConReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and the setter each name the column twice, once in the indexer and once
        ''' through ColumnName. When a property is copied for a new column, all four references must
        ''' change together.
        ''' </summary>
        Public Property ImprReddMin() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ImprReddMinColumn), dt760_003.ImprReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing ImprReddMin = 250 hands SetField the current ImprReddMinColumn cell, the
                ' value 250 and that column's name. A later read of ImprReddMin then calls
                ' GetFieldlong on the same cell with False.
                Me.SetField(Me(dt760_003.ImprReddMinColumn), Value, dt760_003.ImprReddMinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A call with an argument resolves to this read-only overload. Assignment syntax such as
        ''' ImprReddMin(True) = x does not compile, because only the parameterless form declares a
        ''' setter.
        ''' </summary>
        Public ReadOnly Property ImprReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ImprReddMinColumn), dt760_003.ImprReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is typed Long, so it covers the full 64-bit signed range. Callers holding
        ''' Integer values widen implicitly on assignment.
        ''' </summary>
        Public Property ConPerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ConPerdNoCompColumn), dt760_003.ConPerdNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.ConPerdNoCompColumn), Value, dt760_003.ConPerdNoCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same ConPerdNoCompColumn cell as the plain property. Only the
        ''' flag given to GetFieldlong differs between the two.
        ''' </summary>
        Public ReadOnly Property ConPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ConPerdNoCompColumn), dt760_003.ConPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property is spelled ImpPerdNoComp, while the earlier one is ImprReddMin. Its column
        ''' reference is ImpPerdNoCompColumn, so renaming the property or the column means renaming
        ''' the other in step.
        ''' </summary>
        Public Property ImpPerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ImpPerdNoCompColumn), dt760_003.ImpPerdNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.ImpPerdNoCompColumn), Value, dt760_003.ImpPerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ImpPerdNoCompColumn), dt760_003.ImpPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditeAnno and PerditePrec follow the same getter, setter and overload pattern.
        ''' Only their column references differ, so each must stay bound to bridator own column.
        ''' </summary>
        Public Property PerditeAnno() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeAnnoColumn), dt760_003.PerditeAnnoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.PerditeAnnoColumn), Value, dt760_003.PerditeAnnoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeAnno(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeAnnoColumn), dt760_003.PerditeAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditePrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditePrecColumn), dt760_003.PerditePrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.PerditePrecColumn), Value, dt760_003.PerditePrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditePrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditePrecColumn), dt760_003.PerditePrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditeComp_c1 through PerditeComp_c4 are bound to four separate columns whose names
        ''' differ only by their suffix. A crossed suffix in any getter or setter would still
        ''' compile and would silently read or write a neighbouring column.
        ''' </summary>
        Public Property PerditeComp_c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeComp_c1Column), dt760_003.PerditeComp_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.PerditeComp_c1Column), Value, dt760_003.PerditeComp_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like each overload in this class, this one reads but never writes. A caller must use
        ''' PerditeComp_c1 without arguments to store a value.
        ''' </summary>
        Public ReadOnly Property PerditeComp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeComp_c1Column), dt760_003.PerditeComp_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditeComp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeComp_c2Column), dt760_003.PerditeComp_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.PerditeComp_c2Column), Value, dt760_003.PerditeComp_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeComp_c2Column), dt760_003.PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditeComp_c3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeComp_c3Column), dt760_003.PerditeComp_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.PerditeComp_c3Column), Value, dt760_003.PerditeComp_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeComp_c3Column), dt760_003.PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditeComp_c4 is the last of the suffixed group. Its getter, setter and overload must
        ''' all reference PerditeComp_c4Column.
        ''' </summary>
        Public Property PerditeComp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeComp_c4Column), dt760_003.PerditeComp_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.PerditeComp_c4Column), Value, dt760_003.PerditeComp_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.PerditeComp_c4Column), dt760_003.PerditeComp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property type is Long, which cannot hold DBNull. A caller who must tell an empty
        ''' Reddito_ENC_PF cell from a stored number has to test the row directly, for example with
        ''' IsNull on Reddito_ENC_PFColumn.
        ''' </summary>
        Public Property Reddito_ENC_PF() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.Reddito_ENC_PFColumn), dt760_003.Reddito_ENC_PFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.Reddito_ENC_PFColumn), Value, dt760_003.Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.Reddito_ENC_PFColumn), dt760_003.Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddTrustPN reads and writes only ReddTrustPNColumn. The row indexer resolves that
        ''' column object against the row's own table.
        ''' </summary>
        Public Property ReddTrustPN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ReddTrustPNColumn), dt760_003.ReddTrustPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.ReddTrustPNColumn), Value, dt760_003.ReddTrustPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ReddTrustPN(True) and ReddTrustPN(False) read the same cell. Any difference between
        ''' their results comes from GetFieldlong alone.
        ''' </summary>
        Public ReadOnly Property ReddTrustPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.ReddTrustPNColumn), dt760_003.ReddTrustPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitNonUtil() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.RitNonUtilColumn), dt760_003.RitNonUtilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the value as passed, with no range or sign check in this
                ' setter. A negative RitNonUtil therefore reaches the helper unchanged.
                Me.SetField(Me(dt760_003.RitNonUtilColumn), Value, dt760_003.RitNonUtilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitNonUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.RitNonUtilColumn), dt760_003.RitNonUtilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RendACE uses the same accessor pair as the properties above it. Its only distinct
        ''' element is RendACEColumn.
        ''' </summary>
        Public Property RendACE() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.RendACEColumn), dt760_003.RendACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.RendACEColumn), Value, dt760_003.RendACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.RendACEColumn), dt760_003.RendACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The AV_ properties ending in C2, from AV_CreFondC2 to AV_EccTrasC2, share this
        ''' read-write plus flagged read-only shape. Each is bound to the column of the same name.
        ''' </summary>
        Public Property AV_CreFondC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_CreFondC2Column), dt760_003.AV_CreFondC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.AV_CreFondC2Column), Value, dt760_003.AV_CreFondC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_CreFondC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_CreFondC2Column), dt760_003.AV_CreFondC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AV_CreEsteroC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_CreEsteroC2Column), dt760_003.AV_CreEsteroC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing AV_CreEsteroC2 goes through SetField with AV_CreEsteroC2Column's name.
                ' Reading it back through either overload uses GetFieldlong on that same cell.
                Me.SetField(Me(dt760_003.AV_CreEsteroC2Column), Value, dt760_003.AV_CreEsteroC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_CreEsteroC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_CreEsteroC2Column), dt760_003.AV_CreEsteroC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AV_CreAltriC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_CreAltriC2Column), dt760_003.AV_CreAltriC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.AV_CreAltriC2Column), Value, dt760_003.AV_CreAltriC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_CreAltriC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_CreAltriC2Column), dt760_003.AV_CreAltriC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AV_RitC2 stores a Long like its neighbours. Values of type Decimal or Double assigned
        ''' here convert implicitly under Option Strict Off, rounding any fraction.
        ''' </summary>
        Public Property AV_RitC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_RitC2Column), dt760_003.AV_RitC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_003.AV_RitC2Column), Value, dt760_003.AV_RitC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_RitC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_RitC2Column), dt760_003.AV_RitC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AV_EccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_EccTrasC2Column), dt760_003.AV_EccTrasC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' AV_EccTrasC2 is written through SetField exactly like the other AV_ columns. The
                ' new value replaces the cell only as SetField decides.
                Me.SetField(Me(dt760_003.AV_EccTrasC2Column), Value, dt760_003.AV_EccTrasC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This final overload closes the row class. Any new column should follow the same pair: a
        ''' read-write property passing False, and a read-only overload forwarding bolNegative.
        ''' </summary>
        Public ReadOnly Property AV_EccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AV_EccTrasC2Column), dt760_003.AV_EccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
