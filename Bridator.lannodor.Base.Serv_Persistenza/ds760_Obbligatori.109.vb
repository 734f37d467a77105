Option Explicit On
Option Strict On

Imports System
Imports System.Data.SqlTypes
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_034Row
        Inherits DataRowBase
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvIres' del record.
        '''</summary>
        Public ReadOnly Property TassPlusvIres(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The Boolean overload reads the same cell as the plain getter. The flag goes
                ' unchanged to GetFieldDec, so any sign handling lives there, not in this class.
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvIresColumn), Me.dt760_034.TassPlusvIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvMagg' del record.
        '''</summary>
        Public Property TassPlusvMagg() As Decimal
            Get
                ' The plain getter always passes False, so TassPlusvMagg() and
                ' TassPlusvMagg(False) return the same result. Only a caller passing True can get
                ' a different reading of the stored value.
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvMaggColumn), Me.dt760_034.TassPlusvMaggColumn.ColumnName, False)
            End Get
            Set
                ' Writes pass the column name as well as the cell to SetField instead of assigning
                ' Me(column) directly. Whatever the base row does on assignment therefore happens
                ' the same way for every amount in this row.
                SetField(Me(Me.dt760_034.TassPlusvMaggColumn), Value, Me.dt760_034.TassPlusvMaggColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvMagg' del record.
        '''</summary>
        Public ReadOnly Property TassPlusvMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Declared ReadOnly, so an assignment such as row.TassPlusvMagg(True) = x does not
                ' compile. Values are stored only through the parameterless property, and both
                ' overloads then see the same cell.
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvMaggColumn), Me.dt760_034.TassPlusvMaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvIntFin' del record.
        '''</summary>
        Public Property TassPlusvIntFin() As Decimal
            Get
                ' Cells are addressed by DataColumn object, not by a name string. Renaming the
                ' column in the table leaves the lookup working, and the name passed alongside
                ' follows the new name.
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvIntFinColumn), Me.dt760_034.TassPlusvIntFinColumn.ColumnName, False)
            End Get
            Set
                ' Each amount uses the same column in the cell, in the name and in both getters. A
                ' mismatch between them still compiles and would read one column while reporting
                ' another, so copy all references together when adding an amount.
                SetField(Me(Me.dt760_034.TassPlusvIntFinColumn), Value, Me.dt760_034.TassPlusvIntFinColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvIntFin' del record.
        '''</summary>
        Public ReadOnly Property TassPlusvIntFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvIntFinColumn), Me.dt760_034.TassPlusvIntFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvSocConc' del record.
        '''</summary>
        Public Property TassPlusvSocConc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvSocConcColumn), Me.dt760_034.TassPlusvSocConcColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.TassPlusvSocConcColumn), Value, Me.dt760_034.TassPlusvSocConcColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvSocConc' del record.
        '''</summary>
        Public ReadOnly Property TassPlusvSocConc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvSocConcColumn), Me.dt760_034.TassPlusvSocConcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvAdd' del record.
        '''</summary>
        Public Property TassPlusvAdd() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvAddColumn), Me.dt760_034.TassPlusvAddColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.TassPlusvAddColumn), Value, Me.dt760_034.TassPlusvAddColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TassPlusvAdd' del record.
        '''</summary>
        Public ReadOnly Property TassPlusvAdd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.TassPlusvAddColumn), Me.dt760_034.TassPlusvAddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosT' del record.
        '''</summary>
        Public Property ImpSosT() As Decimal
            Get
                ' Amounts are Decimal. With Option Strict On, a Double must be converted
                ' explicitly with CDec before assignment. Integer and Long values widen without a
                ' cast.
                Return GetFieldDec(Me(Me.dt760_034.ImpSosTColumn), Me.dt760_034.ImpSosTColumn.ColumnName, False)
            End Get
            Set
                ' The setter only stores the value. Nothing in this class rounds it, checks bridator
                ' sign or range, or touches other columns, so related amounts must be assigned
                ' separately.
                SetField(Me(Me.dt760_034.ImpSosTColumn), Value, Me.dt760_034.ImpSosTColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosT' del record.
        '''</summary>
        Public ReadOnly Property ImpSosT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosTColumn), Me.dt760_034.ImpSosTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosM' del record.
        '''</summary>
        Public Property ImpSosM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosMColumn), Me.dt760_034.ImpSosMColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.ImpSosMColumn), Value, Me.dt760_034.ImpSosMColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosM' del record.
        '''</summary>
        Public ReadOnly Property ImpSosM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosMColumn), Me.dt760_034.ImpSosMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosM4' del record.
        '''</summary>
        Public Property ImpSosM4() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosM4Column), Me.dt760_034.ImpSosM4Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.ImpSosM4Column), Value, Me.dt760_034.ImpSosM4Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosM4' del record.
        '''</summary>
        Public ReadOnly Property ImpSosM4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosM4Column), Me.dt760_034.ImpSosM4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosM5' del record.
        '''</summary>
        Public Property ImpSosM5() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosM5Column), Me.dt760_034.ImpSosM5Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.ImpSosM5Column), Value, Me.dt760_034.ImpSosM5Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosM5' del record.
        '''</summary>
        Public ReadOnly Property ImpSosM5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosM5Column), Me.dt760_034.ImpSosM5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosMSezII' del record.
        '''</summary>
        Public Property ImpSosMSezII() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosMSezIIColumn), Me.dt760_034.ImpSosMSezIIColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.ImpSosMSezIIColumn), Value, Me.dt760_034.ImpSosMSezIIColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosMSezII' del record.
        '''</summary>
        Public ReadOnly Property ImpSosMSezII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosMSezIIColumn), Me.dt760_034.ImpSosMSezIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'Ac1QuadroM' del record.
        '''</summary>
        Public Property Ac1QuadroM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.Ac1QuadroMColumn), Me.dt760_034.Ac1QuadroMColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.Ac1QuadroMColumn), Value, Me.dt760_034.Ac1QuadroMColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'Ac1QuadroM' del record.
        '''</summary>
        Public ReadOnly Property Ac1QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.Ac1QuadroMColumn), Me.dt760_034.Ac1QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosMRataI' del record.
        '''</summary>
        Public Property ImpSosMRataI() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosMRataIColumn), Me.dt760_034.ImpSosMRataIColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.ImpSosMRataIColumn), Value, Me.dt760_034.ImpSosMRataIColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'ImpSosMRataI' del record.
        '''</summary>
        Public ReadOnly Property ImpSosMRataI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosMRataIColumn), Me.dt760_034.ImpSosMRataIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TotAdegua' del record.
        '''</summary>
        Public Property TotAdegua() As Decimal
            Get
                ' TotAdegua is a stored column like the rest. This class never derives it from
                ' other amounts, so it changes only when assigned directly.
                Return GetFieldDec(Me(Me.dt760_034.TotAdeguaColumn), Me.dt760_034.TotAdeguaColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.TotAdeguaColumn), Value, Me.dt760_034.TotAdeguaColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TotAdegua' del record.
        '''</summary>
        Public ReadOnly Property TotAdegua(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.TotAdeguaColumn), Me.dt760_034.TotAdeguaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'IvaStudi_E' del record.
        '''</summary>
        Public Property IvaStudi_E() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.IvaStudi_EColumn), Me.dt760_034.IvaStudi_EColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.IvaStudi_EColumn), Value, Me.dt760_034.IvaStudi_EColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'IvaStudi_E' del record.
        '''</summary>
        Public ReadOnly Property IvaStudi_E(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.IvaStudi_EColumn), Me.dt760_034.IvaStudi_EColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'IvaStudi_F' del record.
        '''</summary>
        Public Property IvaStudi_F() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.IvaStudi_FColumn), Me.dt760_034.IvaStudi_FColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.IvaStudi_FColumn), Value, Me.dt760_034.IvaStudi_FColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'IvaStudi_F' del record.
        '''</summary>
        Public ReadOnly Property IvaStudi_F(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.IvaStudi_FColumn), Me.dt760_034.IvaStudi_FColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'IvaStudi_G' del record.
        '''</summary>
        Public Property IvaStudi_G() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.IvaStudi_GColumn), Me.dt760_034.IvaStudi_GColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.IvaStudi_GColumn), Value, Me.dt760_034.IvaStudi_GColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'IvaStudi_G' del record.
        '''</summary>
        Public ReadOnly Property IvaStudi_G(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.IvaStudi_GColumn), Me.dt760_034.IvaStudi_GColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TotStudi' del record.
        '''</summary>
        Public Property TotStudi() As Decimal
            Get
                ' TotStudi is stored on bridator own. Assigning IvaStudi_E, IvaStudi_F or IvaStudi_G
                ' leaves it unchanged, so it can disagree with them unless the caller updates it.
                Return GetFieldDec(Me(Me.dt760_034.TotStudiColumn), Me.dt760_034.TotStudiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.TotStudiColumn), Value, Me.dt760_034.TotStudiColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'TotStudi' del record.
        '''</summary>
        Public ReadOnly Property TotStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.TotStudiColumn), Me.dt760_034.TotStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'DirCamPrinc' del record.
        '''</summary>
        Public Property DirCamPrinc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.DirCamPrincColumn), Me.dt760_034.DirCamPrincColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.DirCamPrincColumn), Value, Me.dt760_034.DirCamPrincColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'DirCamPrinc' del record.
        '''</summary>
        Public ReadOnly Property DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.DirCamPrincColumn), Me.dt760_034.DirCamPrincColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore della colonna 'DirCamUniLoc' del record.
        '''</summary>
        Public Property DirCamUniLoc() As Decimal
            Get
                ' DirCamUniLoc follows the same plain read-and-store pattern. Bridator getter passes
                ' False, so it returns the value as GetFieldDec reads it without a sign request.
                Return GetFieldDec(Me(Me.dt760_034.DirCamUniLocColumn), Me.dt760_034.DirCamUniLocColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.DirCamUniLocColumn), Value, Me.dt760_034.DirCamUniLocColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
