' Exposes the columns of a ds760_044 row as typed Long properties, each tied to a column object
' taken from dt760_044. Every getter reads the raw cell through the row's DataColumn indexer and
' hands it, with the column's name, to the base GetFieldlong, which produces the Long. Every
' setter hands the current cell, the new value and the column name to the base SetField. Each
' column also has a read-only overload whose Boolean is passed unchanged to GetFieldlong as a
' third argument. No conversion or validation happens in this class, so behaviour on DBNull or
' unusual values rests entirely with the base methods.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_044
    Inherits DataSetBase
    
    Partial  Public Class _760_044Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The column object and the column name both come from the same dt760_044 member, so the
        ''' name handed to the base always matches the cell actually read; nothing here checks that
        ''' the property name matches the column.
        ''' </summary>
        Public Overloads Property CompNoAff() As Long
            Get
	' Me(column) is the DataRow indexer by DataColumn, which returns the stored object
	' (DBNull.Value for an empty cell) and throws on a deleted row, so that failure occurs before
	' GetFieldlong runs.
	Return MyBase.GetFieldlong(Me(dt760_044.CompNoAffColumn), dt760_044.CompNoAffColumn.ColumnName)
            End Get
            Set
                ' The current cell is read and passed first, so the setter needs a readable row
                ' just as the getter does; for example, assigning 250 gives SetField the old cell,
                ' 250 and the name of CompNoAffColumn.
                MyBase.SetField(Me(dt760_044.CompNoAffColumn), value, dt760_044.CompNoAffColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic lets a property take parameters and overload the parameterless one by
        ''' signature; this overload is read-only, so writes must go through the plain CompNoAff.
        ''' </summary>
        Public Overloads ReadOnly Property CompNoAff(ByVal bolNegative As Boolean) As Long
            Get
	' Differs from the plain getter only by forwarding bolNegative, so row.CompNoAff(False) and
	' row.CompNoAff call two different GetFieldlong overloads and need not return the same number.
	Return MyBase.GetFieldlong(Me(dt760_044.CompNoAffColumn), dt760_044.CompNoAffColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Adding a column means copying this getter and setter pair plus the Boolean overload,
        ''' with the same dt760_044 column member used in all of them.
        ''' </summary>
        Public Overloads Property FondiPrev() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.FondiPrevColumn), dt760_044.FondiPrevColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.FondiPrevColumn), value, dt760_044.FondiPrevColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers write row.FondiPrev(True); the parameter has no default, so leaving it out
        ''' selects the parameterless property instead.
        ''' </summary>
        Public Overloads ReadOnly Property FondiPrev(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.FondiPrevColumn), dt760_044.FondiPrevColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The indexer argument and the name argument must both use AmmCostiPlurColumn; changing
        ''' only one when copying a block would read one column while reporting the other's name to
        ''' the base.
        ''' </summary>
        Public Overloads Property AmmCostiPlur() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.AmmCostiPlurColumn), dt760_044.AmmCostiPlurColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.AmmCostiPlurColumn), value, dt760_044.AmmCostiPlurColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AmmCostiPlur(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.AmmCostiPlurColumn), dt760_044.AmmCostiPlurColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Long type limits amounts to the 64-bit signed range; how a stored value that does
        ''' not fit is handled is decided by GetFieldlong, not here.
        ''' </summary>
        Public Overloads Property SpPromozionali() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.SpPromozionaliColumn), dt760_044.SpPromozionaliColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.SpPromozionaliColumn), value, dt760_044.SpPromozionaliColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpPromozionali(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.SpPromozionaliColumn), dt760_044.SpPromozionaliColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The plain accessor neither flips nor checks the sign of the stored amount; it returns
        ''' whatever GetFieldlong yields for the cell.
        ''' </summary>
        Public Overloads Property AltriCompNeg() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.AltriCompNegColumn), dt760_044.AltriCompNegColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.AltriCompNegColumn), value, dt760_044.AltriCompNegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltriCompNeg(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.AltriCompNegColumn), dt760_044.AltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing is cached: each access goes back to the DataRow, so a value set here is visible
        ''' at once through the getter and to any code reading OneriDivGestColumn.
        ''' </summary>
        Public Overloads Property OneriDivGest() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.OneriDivGestColumn), dt760_044.OneriDivGestColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.OneriDivGestColumn), value, dt760_044.OneriDivGestColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property OneriDivGest(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.OneriDivGestColumn), dt760_044.OneriDivGestColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Assignments go through SetField rather than the row indexer directly, so whatever
        ''' DataRowBase does on a write applies to PerdCreditiDed as it does to every column here.
        ''' </summary>
        Public Overloads Property PerdCreditiDed() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.PerdCreditiDedColumn), dt760_044.PerdCreditiDedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.PerdCreditiDedColumn), value, dt760_044.PerdCreditiDedColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PerdCreditiDed(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.PerdCreditiDedColumn), dt760_044.PerdCreditiDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Example: if the cell already holds 40 and 40 is assigned again, SetField still receives
        ''' both values and the column name; whether an unchanged value is written is left to the
        ''' base.
        ''' </summary>
        Public Overloads Property RivGiornaliCanc() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.RivGiornaliCancColumn), dt760_044.RivGiornaliCancColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.RivGiornaliCancColumn), value, dt760_044.RivGiornaliCancColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RivGiornaliCanc(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.RivGiornaliCancColumn), dt760_044.RivGiornaliCancColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property UtiPerdCambiDed() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.UtiPerdCambiDedColumn), dt760_044.UtiPerdCambiDedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.UtiPerdCambiDedColumn), value, dt760_044.UtiPerdCambiDedColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property UtiPerdCambiDed(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.UtiPerdCambiDedColumn), dt760_044.UtiPerdCambiDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property AccOneriDiv() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.AccOneriDivColumn), dt760_044.AccOneriDivColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.AccOneriDivColumn), value, dt760_044.AccOneriDivColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AccOneriDiv(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.AccOneriDivColumn), dt760_044.AccOneriDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The dt760_044 column members identify columns of the table, not of a record, so only the
        ''' row instance (Me) decides which record is read or written.
        ''' </summary>
        Public Overloads Property CostiGodBeniTerzi() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.CostiGodBeniTerziColumn), dt760_044.CostiGodBeniTerziColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.CostiGodBeniTerziColumn), value, dt760_044.CostiGodBeniTerziColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CostiGodBeniTerzi(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.CostiGodBeniTerziColumn), dt760_044.CostiGodBeniTerziColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ContributiSoloLav() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.ContributiSoloLavColumn), dt760_044.ContributiSoloLavColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.ContributiSoloLavColumn), value, dt760_044.ContributiSoloLavColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ContributiSoloLav(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.ContributiSoloLavColumn), dt760_044.ContributiSoloLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property AltriCostiServ() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.AltriCostiServColumn), dt760_044.AltriCostiServColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.AltriCostiServColumn), value, dt760_044.AltriCostiServColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltriCostiServ(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.AltriCostiServColumn), dt760_044.AltriCostiServColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property SpAcqServizi() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.SpAcqServiziColumn), dt760_044.SpAcqServiziColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.SpAcqServiziColumn), value, dt760_044.SpAcqServiziColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpAcqServizi(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.SpAcqServiziColumn), dt760_044.SpAcqServiziColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter takes a Long, so an Integer assignment widens implicitly, while a Decimal or
        ''' Double needs an explicit conversion when Option Strict is On.
        ''' </summary>
        Public Overloads Property ManFabImmob() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.ManFabImmobColumn), dt760_044.ManFabImmobColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.ManFabImmobColumn), value, dt760_044.ManFabImmobColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ManFabImmob(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.ManFabImmobColumn), dt760_044.ManFabImmobColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ContrAmmSoci() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.ContrAmmSociColumn), dt760_044.ContrAmmSociColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.ContrAmmSociColumn), value, dt760_044.ContrAmmSociColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ContrAmmSoci(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.ContrAmmSociColumn), dt760_044.ContrAmmSociColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ImposteTasse() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.ImposteTasseColumn), dt760_044.ImposteTasseColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.ImposteTasseColumn), value, dt760_044.ImposteTasseColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImposteTasse(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.ImposteTasseColumn), dt760_044.ImposteTasseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property CompNegTrasf() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.CompNegTrasfColumn), dt760_044.CompNegTrasfColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.CompNegTrasfColumn), value, dt760_044.CompNegTrasfColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CompNegTrasf(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.CompNegTrasfColumn), dt760_044.CompNegTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property reads or writes only bridator own column, and no accessor here combines
        ''' amounts. Any totals or cross-checks between these fields are made by callers.
        ''' </summary>
        Public Overloads Property MinConvProd() As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.MinConvProdColumn), dt760_044.MinConvProdColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt760_044.MinConvProdColumn), value, dt760_044.MinConvProdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every column, the Boolean overload has no setter, so an assignment such as
        ''' MinConvProd(True) = x does not compile; writes go through MinConvProd.
        ''' </summary>
        Public Overloads ReadOnly Property MinConvProd(ByVal bolNegative As Boolean) As Long
            Get
	Return MyBase.GetFieldlong(Me(dt760_044.MinConvProdColumn), dt760_044.MinConvProdColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
