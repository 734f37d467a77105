Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits DataSetBase

    Partial Public Class _760_040Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless property reads with the negative flag fixed at False. The overload of
        ''' the same name below reads the same column with a caller-chosen flag. Both share one
        ''' stored value, so a write here is seen by both.
        ''' </summary>
        Public Property DedTrasferteVarAum3() As Long
            Get
                ' The column name is passed next to the column value so the base class gets the
                ' field name with the raw item.
                Return GetFieldlong(Me.Item(dt760_040.DedTrasferteVarAum3Column), dt760_040.DedTrasferteVarAum3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes always go through SetField on the base class, never straight to the item.
                ' Any checks or change handling it does then apply to every field alike.
                SetField(Me.Item(dt760_040.DedTrasferteVarAum3Column), Value, dt760_040.DedTrasferteVarAum3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only by design. The flag only changes how the stored value is read back, so there
        ''' is nothing to set. The value itself is changed through the parameterless property.
        ''' </summary>
        Public ReadOnly Property DedTrasferteVarAum3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.DedTrasferteVarAum3Column), dt760_040.DedTrasferteVarAum3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the other amount fields: a Long read with False by default, plus a
        ''' read-only overload that takes the negative flag.
        ''' </summary>
        Public Property Ded99AumAutot() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Ded99AumAutotColumn), dt760_040.Ded99AumAutotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Ded99AumAutotColumn), Value, dt760_040.Ded99AumAutotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ded99AumAutot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Ded99AumAutotColumn), dt760_040.Ded99AumAutotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read and write pattern as the other amounts, with the flag left at False in the
        ''' default getter.
        ''' </summary>
        Public Property Ded99AumDiv() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Ded99AumDivColumn), dt760_040.Ded99AumDivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Ded99AumDivColumn), Value, dt760_040.Ded99AumDivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ded99AumDiv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Ded99AumDivColumn), dt760_040.Ded99AumDivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code fields are strings read through GetFieldString, which takes no negative flag, so
        ''' they have no overload. A code and the amount that follows it are separate columns.
        ''' Setting one never changes the other.
        ''' </summary>
        Public Property Cod1AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod1AltVarAumColumn), dt760_040.Cod1AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod1AltVarAumColumn), Value, dt760_040.Cod1AltVarAumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount paired with code 1. It is Long like every other amount in this row, so callers
        ''' compare and sum these without conversion.
        ''' </summary>
        Public Property Imp1AltVarAum() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp1AltVarAumColumn), dt760_040.Imp1AltVarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Imp1AltVarAumColumn), Value, dt760_040.Imp1AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imp1AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp1AltVarAumColumn), dt760_040.Imp1AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 2 is followed by AltVarAumISA rather than by a numbered amount. Keep that order in
        ''' mind when walking the code and amount pairs by number.
        ''' </summary>
        Public Property Cod2AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod2AltVarAumColumn), dt760_040.Cod2AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod2AltVarAumColumn), Value, dt760_040.Cod2AltVarAumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored and read like the numbered amounts, including the read-only overload with the
        ''' negative flag.
        ''' </summary>
        Public Property AltVarAumISA() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.AltVarAumISAColumn), dt760_040.AltVarAumISAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.AltVarAumISAColumn), Value, dt760_040.AltVarAumISAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltVarAumISA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.AltVarAumISAColumn), dt760_040.AltVarAumISAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 3 is followed by AltVarAumAdStudi, the same way code 2 is followed by AltVarAumISA.
        ''' </summary>
        Public Property Cod3AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod3AltVarAumColumn), dt760_040.Cod3AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod3AltVarAumColumn), Value, dt760_040.Cod3AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public Property AltVarAumAdStudi() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.AltVarAumAdStudiColumn), dt760_040.AltVarAumAdStudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.AltVarAumAdStudiColumn), Value, dt760_040.AltVarAumAdStudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltVarAumAdStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.AltVarAumAdStudiColumn), dt760_040.AltVarAumAdStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From code 4 on, each code is followed by bridator numbered amount, Imp4 through Imp13, each
        ''' with bridator own flag overload.
        ''' </summary>
        Public Property Cod4AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod4AltVarAumColumn), dt760_040.Cod4AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod4AltVarAumColumn), Value, dt760_040.Cod4AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public Property Imp4AltVarAum() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp4AltVarAumColumn), dt760_040.Imp4AltVarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Imp4AltVarAumColumn), Value, dt760_040.Imp4AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imp4AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp4AltVarAumColumn), dt760_040.Imp4AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Cod5AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod5AltVarAumColumn), dt760_040.Cod5AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod5AltVarAumColumn), Value, dt760_040.Cod5AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public Property Imp5AltVarAum() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp5AltVarAumColumn), dt760_040.Imp5AltVarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Imp5AltVarAumColumn), Value, dt760_040.Imp5AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imp5AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp5AltVarAumColumn), dt760_040.Imp5AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Cod6AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod6AltVarAumColumn), dt760_040.Cod6AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod6AltVarAumColumn), Value, dt760_040.Cod6AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public Property Imp6AltVarAum() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp6AltVarAumColumn), dt760_040.Imp6AltVarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Imp6AltVarAumColumn), Value, dt760_040.Imp6AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imp6AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp6AltVarAumColumn), dt760_040.Imp6AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Numbering continues at 11 after 6, so loops over pair numbers cannot assume a gapless
        ''' range when mapping to these properties.
        ''' </summary>
        Public Property Cod11AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod11AltVarAumColumn), dt760_040.Cod11AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod11AltVarAumColumn), Value, dt760_040.Cod11AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public Property Imp11AltVarAum() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp11AltVarAumColumn), dt760_040.Imp11AltVarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Imp11AltVarAumColumn), Value, dt760_040.Imp11AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imp11AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp11AltVarAumColumn), dt760_040.Imp11AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Cod12AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod12AltVarAumColumn), dt760_040.Cod12AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod12AltVarAumColumn), Value, dt760_040.Cod12AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public Property Imp12AltVarAum() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp12AltVarAumColumn), dt760_040.Imp12AltVarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Imp12AltVarAumColumn), Value, dt760_040.Imp12AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imp12AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp12AltVarAumColumn), dt760_040.Imp12AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Cod13AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod13AltVarAumColumn), dt760_040.Cod13AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod13AltVarAumColumn), Value, dt760_040.Cod13AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public Property Imp13AltVarAum() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp13AltVarAumColumn), dt760_040.Imp13AltVarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_040.Imp13AltVarAumColumn), Value, dt760_040.Imp13AltVarAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imp13AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp13AltVarAumColumn), dt760_040.Imp13AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 14 is the last member of the row. It is a string with no amount property following
        ''' it here.
        ''' </summary>
        Public Property Cod14AltVarAum() As String
            Get
                Return GetFieldString(Me.Item(dt760_040.Cod14AltVarAumColumn), dt760_040.Cod14AltVarAumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_040.Cod14AltVarAumColumn), Value, dt760_040.Cod14AltVarAumColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
