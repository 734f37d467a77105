Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

#Region "Row"

    Public Partial Class _BIL_301Row
        Inherits DataRowBase

        ''' <summary>
        ''' Liquidator fields come in numbered groups: tax code, municipality code, municipality,
        ''' province, postcode, address, phone and e-mail. New accessors should follow the same
        ''' pattern and index suffix.
        ''' </summary>
        Public Property CapResColleLiqui2() As String
            Get
                ' The row is indexed by the DataColumn object, not by bridator name. That column must
                ' belong to this row's table, or ADO.NET throws ArgumentException. The column name
                ' is passed separately, so both arguments must come from the same column.
                Return Me.GetFieldString(Me(dtBIL_301.CapResColleLiqui2Column), dtBIL_301.CapResColleLiqui2Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' The current value is read as the first argument before SetField runs. So a row
                ' in Deleted state throws here even on a write, not only on a read.
                Me.SetField(Me(dtBIL_301.CapResColleLiqui2Column), Value, dtBIL_301.CapResColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Getter and setter both take the column name from the column object rather than a string
        ''' literal. If the column is renamed in the table definition, the name passed to the
        ''' helpers stays in step.
        ''' </summary>
        Public Property IndResColleLiqui2() As String
            Get
                ' Value and column name must refer to one column. If a copied line changes only
                ' one of them, a value gets paired with another field's name.
                Return Me.GetFieldString(Me(dtBIL_301.IndResColleLiqui2Column), dtBIL_301.IndResColleLiqui2Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Value is declared String, so the conversion happens at the call site. A caller
                ' whose file has Option Strict Off can assign the Integer 42, and this setter
                ' receives the String "42".
                Me.SetField(Me(dtBIL_301.IndResColleLiqui2Column), Value, dtBIL_301.IndResColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Me(column) is evaluated before GetFieldString is entered. A row whose value cannot be
        ''' read therefore fails in the DataRow indexer, not inside the helper.
        ''' </summary>
        Public Property TelefonoColleLiqui2() As String
            Get
                ' Phone text goes through unchanged. This accessor applies no format check of bridator
                ' own.
                Return Me.GetFieldString(Me(dtBIL_301.TelefonoColleLiqui2Column), dtBIL_301.TelefonoColleLiqui2Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Value reaches SetField exactly as given. No trimming, normalising or digit check
                ' happens in this accessor, so " 06 123" and "06123" arrive as different strings.
                Me.SetField(Me(dtBIL_301.TelefonoColleLiqui2Column), Value, dtBIL_301.TelefonoColleLiqui2Column.ColumnName)
            End Set
        End Property

        Public Property EMailColleLiqui2() As String
            Get
                ' This getter pairs with the setter below over a single column. A value written
                ' through EMailColleLiqui2 is read back here, so both must keep naming
                ' EMailColleLiqui2Column.
                Return Me.GetFieldString(Me(dtBIL_301.EMailColleLiqui2Column), dtBIL_301.EMailColleLiqui2Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' The e-mail text is passed on without a length or pattern check in this accessor.
                Me.SetField(Me(dtBIL_301.EMailColleLiqui2Column), Value, dtBIL_301.EMailColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The third group opens here and repeats the summary's field order. Each field therefore
        ''' keeps the same position relative to the others in groups 3 and 4.
        ''' </summary>
        Public Property CodFisColleLiqui3() As String
            Get
                ' Reads go through GetFieldString instead of converting Me(column) directly. A
                ' plain CStr of DBNull.Value would throw InvalidCastException, and the helper
                ' keeps null handling the same for every field. New accessors should not bypass
                ' it.
                Return Me.GetFieldString(Me(dtBIL_301.CodFisColleLiqui3Column), dtBIL_301.CodFisColleLiqui3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Tax code text goes to SetField as entered. This accessor applies no case folding
                ' or length rule, so "abc" and "ABC" arrive as different values.
                Me.SetField(Me(dtBIL_301.CodFisColleLiqui3Column), Value, dtBIL_301.CodFisColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComRes and ComRes are separate columns, and each accessor writes only its own.
        ''' Changing one leaves the other as it was, so a caller updating a municipality sets both
        ''' properties.
        ''' </summary>
        Public Property CodComResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodComResColleLiqui3Column), dtBIL_301.CodComResColleLiqui3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Only CodComResColleLiqui3Column is touched here; the municipality name column of
                ' the same group is left alone.
                Me.SetField(Me(dtBIL_301.CodComResColleLiqui3Column), Value, dtBIL_301.CodComResColleLiqui3Column.ColumnName)
            End Set
        End Property

        Public Property ComResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.ComResColleLiqui3Column), dtBIL_301.ComResColleLiqui3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.ComResColleLiqui3Column), Value, dtBIL_301.ComResColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Province text is not upper-cased or cut to length by this accessor. "rm" and "RM" reach
        ''' SetField unchanged.
        ''' </summary>
        Public Property PrResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.PrResColleLiqui3Column), dtBIL_301.PrResColleLiqui3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.PrResColleLiqui3Column), Value, dtBIL_301.PrResColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The postcode is exposed as String and this accessor does no numeric conversion. Text
        ''' such as "00100" reaches SetField with bridator leading zeros intact.
        ''' </summary>
        Public Property CapResColleLiqui3() As String
            Get
                ' The getter returns whatever GetFieldString yields for this column and adds no
                ' padding. A stored "100" comes back as "100", not "00100".
                Return Me.GetFieldString(Me(dtBIL_301.CapResColleLiqui3Column), dtBIL_301.CapResColleLiqui3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' A caller with Option Strict Off can assign the Integer 100 here. VB turns it
                ' into "100" before the call, so the leading zeros of "00100" are gone before
                ' SetField sees the value.
                Me.SetField(Me(dtBIL_301.CapResColleLiqui3Column), Value, dtBIL_301.CapResColleLiqui3Column.ColumnName)
            End Set
        End Property

        Public Property IndResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.IndResColleLiqui3Column), dtBIL_301.IndResColleLiqui3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' The address is one free-text column per group. Street and number are not split
                ' by this accessor.
                Me.SetField(Me(dtBIL_301.IndResColleLiqui3Column), Value, dtBIL_301.IndResColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property reads and writes a different column from TelefonoColleLiqui2. Copying a
        ''' phone number between liquidators is an explicit get from one property followed by a set
        ''' on the other.
        ''' </summary>
        Public Property TelefonoColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.TelefonoColleLiqui3Column), dtBIL_301.TelefonoColleLiqui3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.TelefonoColleLiqui3Column), Value, dtBIL_301.TelefonoColleLiqui3Column.ColumnName)
            End Set
        End Property

        Public Property EMailColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.EMailColleLiqui3Column), dtBIL_301.EMailColleLiqui3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Each group's e-mail has its own column, so setting EMailColleLiqui3 leaves the
                ' values of groups 2 and 4 untouched.
                Me.SetField(Me(dtBIL_301.EMailColleLiqui3Column), Value, dtBIL_301.EMailColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 4 begins. From here on, each accessor differs from its group 3 counterpart only in
        ''' the 4 suffix, which must appear on the property and on both column references.
        ''' </summary>
        Public Property CodFisColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodFisColleLiqui4Column), dtBIL_301.CodFisColleLiqui4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Writes go through SetField so every assignment shares one base-class path.
                ' Assigning Me(column) directly would skip that path for just one field.
                Me.SetField(Me(dtBIL_301.CodFisColleLiqui4Column), Value, dtBIL_301.CodFisColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property CodComResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodComResColleLiqui4Column), dtBIL_301.CodComResColleLiqui4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' When a line is copied from group 3, all three places must change to 4. If one is
                ' missed, group 3's column is written under this property.
                Me.SetField(Me(dtBIL_301.CodComResColleLiqui4Column), Value, dtBIL_301.CodComResColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property ComResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.ComResColleLiqui4Column), dtBIL_301.ComResColleLiqui4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.ComResColleLiqui4Column), Value, dtBIL_301.ComResColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property PrResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.PrResColleLiqui4Column), dtBIL_301.PrResColleLiqui4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.PrResColleLiqui4Column), Value, dtBIL_301.PrResColleLiqui4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The postcode of group 4 follows the same String-only handling as CapResColleLiqui3.
        ''' Numeric assignments from callers with Option Strict Off lose leading zeros before the
        ''' call.
        ''' </summary>
        Public Property CapResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CapResColleLiqui4Column), dtBIL_301.CapResColleLiqui4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.CapResColleLiqui4Column), Value, dtBIL_301.CapResColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property IndResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.IndResColleLiqui4Column), dtBIL_301.IndResColleLiqui4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.IndResColleLiqui4Column), Value, dtBIL_301.IndResColleLiqui4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Phone text for group 4 passes through unchanged, like the other phone accessors.
        ''' </summary>
        Public Property TelefonoColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.TelefonoColleLiqui4Column), dtBIL_301.TelefonoColleLiqui4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.TelefonoColleLiqui4Column), Value, dtBIL_301.TelefonoColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property EMailColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.EMailColleLiqui4Column), dtBIL_301.EMailColleLiqui4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.EMailColleLiqui4Column), Value, dtBIL_301.EMailColleLiqui4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 5 opens with the tax code. Its accessors use the same GetFieldString and SetField
        ''' pair as the earlier groups.
        ''' </summary>
        Public Property CodFisColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodFisColleLiqui5Column), dtBIL_301.CodFisColleLiqui5Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.CodFisColleLiqui5Column), Value, dtBIL_301.CodFisColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property CodComResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodComResColleLiqui5Column), dtBIL_301.CodComResColleLiqui5Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Setting the municipality code of group 5 writes only CodComResColleLiqui5Column.
                ' ComResColleLiqui5 is kept in line by the caller.
                Me.SetField(Me(dtBIL_301.CodComResColleLiqui5Column), Value, dtBIL_301.CodComResColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property ComResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.ComResColleLiqui5Column), dtBIL_301.ComResColleLiqui5Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.ComResColleLiqui5Column), Value, dtBIL_301.ComResColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property PrResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.PrResColleLiqui5Column), dtBIL_301.PrResColleLiqui5Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.PrResColleLiqui5Column), Value, dtBIL_301.PrResColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property CapResColleLiqui5() As String
            Get
                ' Reads of the group 5 postcode come back as the String GetFieldString produces,
                ' with no numeric parsing in between.
                Return Me.GetFieldString(Me(dtBIL_301.CapResColleLiqui5Column), dtBIL_301.CapResColleLiqui5Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_301.CapResColleLiqui5Column), Value, dtBIL_301.CapResColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property IndResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.IndResColleLiqui5Column), dtBIL_301.IndResColleLiqui5Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' The indexer column and the name argument are both IndResColleLiqui5Column,
                ' matching the getter above. Both must change together if this accessor is
                ' repointed.
                Me.SetField(Me(dtBIL_301.IndResColleLiqui5Column), Value, dtBIL_301.IndResColleLiqui5Column.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
