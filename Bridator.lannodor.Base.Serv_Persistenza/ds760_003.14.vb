' Exposes each column of one dt760_003 row as a typed property, inside a partial row class nested
' in the ds760_003 data set. Each value comes in two forms. One is a read-write property that
' reads through GetFieldlong or GetFieldDec with the flag fixed at False and writes through
' SetField. The other is a ReadOnly overload taking bolNegative that reads the same cell with a
' caller-chosen flag. Every accessor takes its column object from Me.dt760_003 and passes the base
' class both the cell from the row's default indexer and that column's ColumnName, so conversion
' and bookkeeping live in DataRowBase.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_003
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_003Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase 
        
        ''' <summary>
        ''' Read-write form of the VarAumTOT column; the same getter, setter and ReadOnly-overload
        ''' shape is repeated for every column below, so a new column needs both properties and a
        ''' matching Column member on dt760_003.
        ''' </summary>
        Public Property VarAumTOT() As Long
            Get
                ' Both the cell lookup and the name argument are taken from the same column
                ' object, so pointing this property at another column only means changing that one
                ' member reference, used twice.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumTOTColumn),Me.dt760_003.VarAumTOTColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets the current cell value first, the new value second and the column
                ' name third; for example VarAumTOT = 5 calls SetField(current VarAumTOT cell, 5,
                ' VarAumTOT column name), and what happens to the old value is decided in the base
                ' class.
                Me.SetField(Me(Me.dt760_003.VarAumTOTColumn), value, Me.dt760_003.VarAumTOTColumn.ColumnName)
            End Set
        End Property

      ''' <summary>
      ''' VB allows this overload because it differs by parameter. It is ReadOnly, so writes always
      ''' go through the parameterless form. Bridator only job is to forward the flag to GetFieldlong, so
      ''' VarAumTOT(False) returns exactly what VarAumTOT returns.
      ''' </summary>
      Public ReadOnly Property VarAumTOT(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.VarAumTOTColumn),Me.dt760_003.VarAumTOTColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' PlusvDim_c1 and PlusvDim are separate columns with separate column objects; neither
      ''' property reads or writes the other's cell.
      ''' </summary>
      Public Property PlusvDim_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PlusvDim_c1Column),Me.dt760_003.PlusvDim_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.PlusvDim_c1Column), value, Me.dt760_003.PlusvDim_c1Column.ColumnName)
            End Set
        End Property

      ''' <summary>
      ''' Like every bolNegative overload here, this has no setter, so code that needs to store the
      ''' value must use the parameterless PlusvDim_c1.
      ''' </summary>
      Public ReadOnly Property PlusvDim_c1(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.PlusvDim_c1Column),Me.dt760_003.PlusvDim_c1Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Property PlusvDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PlusvDimColumn),Me.dt760_003.PlusvDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.PlusvDimColumn), value, Me.dt760_003.PlusvDimColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property PlusvDim(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.PlusvDimColumn),Me.dt760_003.PlusvDimColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' No field of this class holds ContrDim; each read goes back through GetFieldlong on the
      ''' row's cell, so a value changed elsewhere in the row is seen on the next read.
      ''' </summary>
      Public Property ContrDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ContrDimColumn),Me.dt760_003.ContrDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.ContrDimColumn), value, Me.dt760_003.ContrDimColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property ContrDim(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.ContrDimColumn),Me.dt760_003.ContrDimColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property UtiPar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiParColumn),Me.dt760_003.UtiParColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.UtiParColumn), value, Me.dt760_003.UtiParColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property UtiPar(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.UtiParColumn),Me.dt760_003.UtiParColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Under Option Strict Off, assigning a non-Long value to this or any Long property is
      ''' converted implicitly at run time; a value outside the Long range raises OverflowException
      ''' before SetField is reached.
      ''' </summary>
      Public Property PerdMarittUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PerdMarittUnicoColumn),Me.dt760_003.PerdMarittUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.PerdMarittUnicoColumn), value, Me.dt760_003.PerdMarittUnicoColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property PerdMarittUnico(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.PerdMarittUnicoColumn),Me.dt760_003.PerdMarittUnicoColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property UtiTraspUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiTraspUnicoColumn),Me.dt760_003.UtiTraspUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.UtiTraspUnicoColumn), value, Me.dt760_003.UtiTraspUnicoColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property UtiTraspUnico(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.UtiTraspUnicoColumn),Me.dt760_003.UtiTraspUnicoColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' ProvImmNoStrum follows the same Long pattern; the getter always passes False, so any other
      ''' flag value is reachable only through the overload below.
      ''' </summary>
      Public Property ProvImmNoStrum() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ProvImmNoStrumColumn),Me.dt760_003.ProvImmNoStrumColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.ProvImmNoStrumColumn), value, Me.dt760_003.ProvImmNoStrumColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property ProvImmNoStrum(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.ProvImmNoStrumColumn),Me.dt760_003.ProvImmNoStrumColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Assigning a Decimal to Util95c6 is accepted and rounded half to even by the implicit
      ''' conversion, so 2.5 is stored as 2 and 3.5 as 4.
      ''' </summary>
      Public Property Util95c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Util95c6Column),Me.dt760_003.Util95c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.Util95c6Column), value, Me.dt760_003.Util95c6Column.ColumnName)
            End Set
        End Property

      Public ReadOnly Property Util95c6(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.Util95c6Column),Me.dt760_003.Util95c6Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Comp95c5_H is one of the two Decimal columns, so both of its forms use GetFieldDec rather
      ''' than GetFieldlong; a Long assigned here widens to Decimal without loss.
      ''' </summary>
      Public Property Comp95c5_H() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_003.Comp95c5_HColumn),Me.dt760_003.Comp95c5_HColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.Comp95c5_HColumn), value, Me.dt760_003.Comp95c5_HColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property Comp95c5_H(ByVal bolNegative as Boolean) As Decimal
         Get
            ' The flag is forwarded to GetFieldDec unchanged, just as the Long overloads forward
            ' it to GetFieldlong.
            Return Me.GetFieldDec(Me(Me.dt760_003.Comp95c5_HColumn),Me.dt760_003.Comp95c5_HColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Comp95c5_L mirrors Comp95c5_H; nothing in this class combines the two Decimal cells or
      ''' derives the Long Comp95c5 column from them.
      ''' </summary>
      Public Property Comp95c5_L() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_003.Comp95c5_LColumn),Me.dt760_003.Comp95c5_LColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.Comp95c5_LColumn), value, Me.dt760_003.Comp95c5_LColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property Comp95c5_L(ByVal bolNegative as Boolean) As Decimal
         Get
            Return Me.GetFieldDec(Me(Me.dt760_003.Comp95c5_LColumn),Me.dt760_003.Comp95c5_LColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Comp95c5 is Long while its _H and _L neighbours are Decimal, so copying Comp95c5_H into it
      ''' rounds implicitly: 1234.5 becomes 1234 and 1235.5 becomes 1236.
      ''' </summary>
      Public Property Comp95c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Comp95c5Column),Me.dt760_003.Comp95c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.Comp95c5Column), value, Me.dt760_003.Comp95c5Column.ColumnName)
            End Set
        End Property

      Public ReadOnly Property Comp95c5(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.Comp95c5Column),Me.dt760_003.Comp95c5Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' UtiCompTOT is read and written as its own cell; no property here sums other columns into
      ''' it.
      ''' </summary>
      Public Property UtiCompTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiCompTOTColumn),Me.dt760_003.UtiCompTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.UtiCompTOTColumn), value, Me.dt760_003.UtiCompTOTColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property UtiCompTOT(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.UtiCompTOTColumn),Me.dt760_003.UtiCompTOTColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Sval_106TOT keeps the Long pattern; reading it never touches any other column of the row.
      ''' </summary>
      Public Property Sval_106TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Sval_106TOTColumn),Me.dt760_003.Sval_106TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.Sval_106TOTColumn), value, Me.dt760_003.Sval_106TOTColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property Sval_106TOT(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.Sval_106TOTColumn),Me.dt760_003.Sval_106TOTColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property RisSinistriAltro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisSinistriAltroColumn),Me.dt760_003.RisSinistriAltroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RisSinistriAltroColumn), value, Me.dt760_003.RisSinistriAltroColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property RisSinistriAltro(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.RisSinistriAltroColumn),Me.dt760_003.RisSinistriAltroColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' RisSinistriC3 and RisSinistriAltro are written independently; each setter passes only its
      ''' own column to SetField.
      ''' </summary>
      Public Property RisSinistriC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisSinistriC3Column),Me.dt760_003.RisSinistriC3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RisSinistriC3Column), value, Me.dt760_003.RisSinistriC3Column.ColumnName)
            End Set
        End Property

      Public ReadOnly Property RisSinistriC3(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.RisSinistriC3Column),Me.dt760_003.RisSinistriC3Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' RisSinistriTOT is stored in bridator own column, not computed from RisSinistriAltro and
      ''' RisSinistriC3. Whoever writes those two must also write this total.
      ''' </summary>
      Public Property RisSinistriTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisSinistriTOTColumn),Me.dt760_003.RisSinistriTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RisSinistriTOTColumn), value, Me.dt760_003.RisSinistriTOTColumn.ColumnName)
            End Set
        End Property

      ''' <summary>
      ''' This overload applies the caller's flag to the stored total cell alone; it does not read
      ''' RisSinistriAltro or RisSinistriC3.
      ''' </summary>
      Public ReadOnly Property RisSinistriTOT(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.RisSinistriTOTColumn),Me.dt760_003.RisSinistriTOTColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' SpesePiuEsDim follows the same Long pattern, with False fixed in the getter and the raw
      ''' value forwarded by the setter.
      ''' </summary>
      Public Property SpesePiuEsDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpesePiuEsDimColumn),Me.dt760_003.SpesePiuEsDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.SpesePiuEsDimColumn), value, Me.dt760_003.SpesePiuEsDimColumn.ColumnName)
            End Set
        End Property

      Public ReadOnly Property SpesePiuEsDim(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.SpesePiuEsDimColumn),Me.dt760_003.SpesePiuEsDimColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' AltreSpeseDim is the last read-write Long column of the row class; its setter passes the
      ''' current cell, the new value and the column name to SetField in the same order as the
      ''' others.
      ''' </summary>
      Public Property AltreSpeseDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltreSpeseDimColumn),Me.dt760_003.AltreSpeseDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.AltreSpeseDimColumn), value, Me.dt760_003.AltreSpeseDimColumn.ColumnName)
            End Set
        End Property

      ''' <summary>
      ''' The final ReadOnly overload, like the rest, differs from its parameterless twin only by
      ''' forwarding bolNegative instead of False.
      ''' </summary>
      Public ReadOnly Property AltreSpeseDim(ByVal bolNegative as Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dt760_003.AltreSpeseDimColumn),Me.dt760_003.AltreSpeseDimColumn.ColumnName, bolNegative)
         End Get
      End Property


    End Class

End Class
