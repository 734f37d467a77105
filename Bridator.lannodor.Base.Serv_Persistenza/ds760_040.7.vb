' Partial typed-row class for table dt760_040 that maps each column to a typed property, so
' callers work with Long and String values instead of raw column objects. Every getter reads the
' current cell through the row indexer Me(column) and passes the column name to the inherited
' GetFieldlong or GetFieldString helper. Every setter sends the new value, the cell and the column
' name to the generic SetField helper. Long columns come in pairs: a read/write property with no
' argument, and a read-only overload that takes bolNegative and passes it to GetFieldlong.
Option Strict Off
Option Explicit On

Partial Public Class ds760_040
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_040Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-only overload: VB picks it over a same-named parameterless property by argument
        ''' count, so row.AmmImmImmIndIRAP(True) comes here. bolNegative goes unchanged to
        ''' GetFieldlong, and no setter takes this flag.
        ''' </summary>
        Public ReadOnly Property AmmImmImmIndIRAP(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is used twice: once to fetch the cell value through the row
                ' indexer and once for its ColumnName, which the helper receives alongside the
                ' value.
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmImmImmIndIRAPColumn), Me.dt760_040.AmmImmImmIndIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Plain read/write form of the column. Its getter is the same call as the overload below
        ''' with bolNegative set to False, so AmmImmMatIndIRAP and AmmImmMatIndIRAP(False) always
        ''' return the same value.
        ''' </summary>
        Public Property AmmImmMatIndIRAP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmImmMatIndIRAPColumn), Me.dt760_040.AmmImmMatIndIRAPColumn.ColumnName, False)
            End Get
            Set
                ' The setter takes only the value. The sign flag used by the read overload plays
                ' no part in writes, so reading with True and writing the result back goes through
                ' different helper paths.
                Me.SetField(Of Long)(Me(Me.dt760_040.AmmImmMatIndIRAPColumn), value, Me.dt760_040.AmmImmMatIndIRAPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as AmmImmImmIndIRAP(bolNegative): the flag only reaches GetFieldlong and
        ''' cannot be used to assign.
        ''' </summary>
        Public ReadOnly Property AmmImmMatIndIRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmImmMatIndIRAPColumn), Me.dt760_040.AmmImmMatIndIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by VarMatPriIndIRAPColumn. As with every Long pair here, the parameterless getter
        ''' hard-codes False for the flag.
        ''' </summary>
        Public Property VarMatPriIndIRAP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarMatPriIndIRAPColumn), Me.dt760_040.VarMatPriIndIRAPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.VarMatPriIndIRAPColumn), value, Me.dt760_040.VarMatPriIndIRAPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that need the flag-dependent reading must pass an argument explicitly, since the
        ''' writable property cannot take one.
        ''' </summary>
        Public ReadOnly Property VarMatPriIndIRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarMatPriIndIRAPColumn), Me.dt760_040.VarMatPriIndIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by OneriDivGestIRAPColumn. The getter and setter both reach the column through
        ''' the dt760_040 table reference, so the row must belong to that table for the column
        ''' lookup to apply.
        ''' </summary>
        Public Property OneriDivGestIRAP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.OneriDivGestIRAPColumn), Me.dt760_040.OneriDivGestIRAPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.OneriDivGestIRAPColumn), value, Me.dt760_040.OneriDivGestIRAPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards the caller's flag. Passing False gives exactly what the parameterless getter
        ''' returns.
        ''' </summary>
        Public ReadOnly Property OneriDivGestIRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.OneriDivGestIRAPColumn), Me.dt760_040.OneriDivGestIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotCompNeg is a stored column with its own getter and setter. Nothing in this class
        ''' computes it from the other amounts, so it changes only when assigned.
        ''' </summary>
        Public Property TotCompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCompNegColumn), Me.dt760_040.TotCompNegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.TotCompNegColumn), value, Me.dt760_040.TotCompNegColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The name already ends in Neg, but that has no effect here: the value still goes through
        ''' GetFieldlong with whatever bolNegative the caller passes.
        ''' </summary>
        Public ReadOnly Property TotCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCompNegColumn), Me.dt760_040.TotCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' First of the String columns. String properties have no bolNegative overload because only
        ''' GetFieldlong takes the flag.
        ''' </summary>
        Public Property DisattivaRip() As String
            Get
                ' Reads through GetFieldString, which receives the cell and the column name but no
                ' flag.
                Return Me.GetFieldString(Me(Me.dt760_040.DisattivaRipColumn), Me.dt760_040.DisattivaRipColumn.ColumnName)
            End Get
            Set
                ' Writes through the same generic SetField used for Long columns, instantiated
                ' with String as the type argument.
                Me.SetField(Of String)(Me(Me.dt760_040.DisattivaRipColumn), value, Me.dt760_040.DisattivaRipColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String read/write pair on ImpConcessionariaColumn, following the same pattern as
        ''' DisattivaRip.
        ''' </summary>
        Public Property ImpConcessionaria() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.ImpConcessionariaColumn), Me.dt760_040.ImpConcessionariaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_040.ImpConcessionariaColumn), value, Me.dt760_040.ImpConcessionariaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' String column NoPresenta, read and written only through the inherited helpers, with no
        ''' conversion done in this class.
        ''' </summary>
        Public Property NoPresenta() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.NoPresentaColumn), Me.dt760_040.NoPresentaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_040.NoPresentaColumn), value, Me.dt760_040.NoPresentaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' String column DirittoCam, the last String column in this class. The Long properties
        ''' follow.
        ''' </summary>
        Public Property DirittoCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.DirittoCamColumn), Me.dt760_040.DirittoCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_040.DirittoCamColumn), value, Me.dt760_040.DirittoCamColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by IntAttiviProvAssColumn. Its setter writes only this column, so IntPassiviOnAss
        ''' and MargineInt keep their stored values when this one changes.
        ''' </summary>
        Public Property IntAttiviProvAss() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IntAttiviProvAssColumn), Me.dt760_040.IntAttiviProvAssColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.IntAttiviProvAssColumn), value, Me.dt760_040.IntAttiviProvAssColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding read overload for IntAttiviProvAss.
        ''' </summary>
        Public ReadOnly Property IntAttiviProvAss(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IntAttiviProvAssColumn), Me.dt760_040.IntAttiviProvAssColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by IntPassiviOnAssColumn, with the usual read/write pair plus the flagged read
        ''' overload.
        ''' </summary>
        Public Property IntPassiviOnAss() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IntPassiviOnAssColumn), Me.dt760_040.IntPassiviOnAssColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.IntPassiviOnAssColumn), value, Me.dt760_040.IntPassiviOnAssColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassiviOnAss(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IntPassiviOnAssColumn), Me.dt760_040.IntPassiviOnAssColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' MargineInt is stored in its own column. Assigning IntAttiviProvAss or IntPassiviOnAss
        ''' does not recalculate it here, so any derived value has to be written explicitly.
        ''' </summary>
        Public Property MargineInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.MargineIntColumn), Me.dt760_040.MargineIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.MargineIntColumn), value, Me.dt760_040.MargineIntColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding read overload for MargineInt, kept apart from MargInt(bolNegative)
        ''' further down.
        ''' </summary>
        Public ReadOnly Property MargineInt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.MargineIntColumn), Me.dt760_040.MargineIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CommAttive, CommPassive and CommNette are three independent columns, and each setter
        ''' touches only its own column.
        ''' </summary>
        Public Property CommAttive() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CommAttiveColumn), Me.dt760_040.CommAttiveColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.CommAttiveColumn), value, Me.dt760_040.CommAttiveColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CommAttive(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CommAttiveColumn), Me.dt760_040.CommAttiveColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by CommPassiveColumn. Writing it leaves CommNette unchanged.
        ''' </summary>
        Public Property CommPassive() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CommPassiveColumn), Me.dt760_040.CommPassiveColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.CommPassiveColumn), value, Me.dt760_040.CommPassiveColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CommPassive(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CommPassiveColumn), Me.dt760_040.CommPassiveColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CommNette is read and written as a stored value. This class never sets it from
        ''' CommAttive or CommPassive.
        ''' </summary>
        Public Property CommNette() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CommNetteColumn), Me.dt760_040.CommNetteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.CommNetteColumn), value, Me.dt760_040.CommNetteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding read overload for CommNette.
        ''' </summary>
        Public ReadOnly Property CommNette(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CommNetteColumn), Me.dt760_040.CommNetteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by DivProvSimiliColumn, using the standard Long pair.
        ''' </summary>
        Public Property DivProvSimili() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DivProvSimiliColumn), Me.dt760_040.DivProvSimiliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.DivProvSimiliColumn), value, Me.dt760_040.DivProvSimiliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivProvSimili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DivProvSimiliColumn), Me.dt760_040.DivProvSimiliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by RisAttNegozColumn. It is separate from RisAttCop even though both names share
        ''' a prefix.
        ''' </summary>
        Public Property RisAttNegoz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RisAttNegozColumn), Me.dt760_040.RisAttNegozColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.RisAttNegozColumn), value, Me.dt760_040.RisAttNegozColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisAttNegoz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RisAttNegozColumn), Me.dt760_040.RisAttNegozColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by RisAttCopColumn, using the standard Long pair.
        ''' </summary>
        Public Property RisAttCop() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RisAttCopColumn), Me.dt760_040.RisAttCopColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.RisAttCopColumn), value, Me.dt760_040.RisAttCopColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisAttCop(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RisAttCopColumn), Me.dt760_040.RisAttCopColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by UtCessCredColumn, with the parameterless getter fixed at bolNegative False.
        ''' </summary>
        Public Property UtCessCred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.UtCessCredColumn), Me.dt760_040.UtCessCredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.UtCessCredColumn), value, Me.dt760_040.UtCessCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtCessCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.UtCessCredColumn), Me.dt760_040.UtCessCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by RisFairValueColumn, using the standard Long pair.
        ''' </summary>
        Public Property RisFairValue() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RisFairValueColumn), Me.dt760_040.RisFairValueColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.RisFairValueColumn), value, Me.dt760_040.RisFairValueColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding read overload for RisFairValue.
        ''' </summary>
        Public ReadOnly Property RisFairValue(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RisFairValueColumn), Me.dt760_040.RisFairValueColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' MargInt maps to MargIntColumn, a separate column from MargineIntColumn despite the
        ''' similar name. Each setter writes only bridator own column, so assigning one never changes the
        ''' other.
        ''' </summary>
        Public Property MargInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.MargIntColumn), Me.dt760_040.MargIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_040.MargIntColumn), value, Me.dt760_040.MargIntColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload for MargInt. It reads MargIntColumn, not MargineIntColumn, so
        ''' MargInt(True) and MargineInt(True) can differ.
        ''' </summary>
        Public ReadOnly Property MargInt(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged overload here, this returns whatever GetFieldlong yields for
                ' the cell, column name and caller's flag, with no further adjustment in this
                ' class.
                Return Me.GetFieldlong(Me(Me.dt760_040.MargIntColumn), Me.dt760_040.MargIntColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
