Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase

    Partial Public Class _760_178Row
        Inherits DataRowBase

        ''' <summary>
        ''' This read-only form completes the S57 pair and keeps Overloads to match the read/write
        ''' form. Long here and Int64 there are the same type. The Inherits above names DataSetBase
        ''' through the Imports, and it must resolve to the same base class as the fully qualified
        ''' name in the other part, or the partial declarations conflict.
        ''' </summary>
        Public Overloads ReadOnly Property S57(ByVal bolNegative As Boolean) As Long
            Get
                ' MyBase binds this call to the base implementation of GetFieldlong without
                ' virtual dispatch. The Short and String properties below call through Me, which
                ' reaches an override if this row class or a subclass declares one. Switching a
                ' call between the two forms can change which code runs.
                Return MyBase.GetFieldlong(Me(dt760_178.S57Column), dt760_178.S57Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is typed Short, so a value outside the Short range cannot be assigned through this
        ''' property. It has no flag overload, unlike the Long amounts.
        ''' </summary>
        Public Property S58_Trasp() As Short
            Get
                ' Option Strict Off in this file allows implicit narrowing. If GetFieldShort
                ' returns a wider type, the conversion to Short compiles, and a value such as
                ' 40000 then fails at run time instead of at compile time.
                Return Me.GetFieldShort(Me(dt760_178.S58_TraspColumn), dt760_178.S58_TraspColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Under Option Strict Off, code in this file that assigns an Integer such as 32768
                ' to this property compiles. It then fails on the conversion to Short before the
                ' setter body runs.
                Me.SetField(Me(dt760_178.S58_TraspColumn), value, dt760_178.S58_TraspColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String fields pass straight through GetFieldString and SetField and have no flag
        ''' overloads.
        ''' </summary>
        Public Property S58_CodFisCont() As String
            Get
                ' Whatever GetFieldString returns for this cell, including for an empty or missing
                ' value, is passed back unchanged.
                Return Me.GetFieldString(Me(dt760_178.S58_CodFisContColumn), dt760_178.S58_CodFisContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The property applies no trimming, length check or case change before SetField.
                Me.SetField(Me(dt760_178.S58_CodFisContColumn), value, dt760_178.S58_CodFisContColumn.ColumnName)
            End Set
        End Property

        Public Property S58_Denom1() As String
            Get
                ' Denom1 follows the same string path as CodFisCont. Only the column reference
                ' differs.
                Return Me.GetFieldString(Me(dt760_178.S58_Denom1Column), dt760_178.S58_Denom1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S58_Denom1Column), value, dt760_178.S58_Denom1Column.ColumnName)
            End Set
        End Property

        Public Property S58_SoggNoRes() As String
            Get
                ' Each S58 string uses its own column. A copied property must change both column
                ' references in the getter and both in the setter.
                Return Me.GetFieldString(Me(dt760_178.S58_SoggNoResColumn), dt760_178.S58_SoggNoResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning a string here writes only S58_SoggNoResColumn. The other S58 fields
                ' are left unchanged.
                Me.SetField(Me(dt760_178.S58_SoggNoResColumn), value, dt760_178.S58_SoggNoResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False for the negative handling, so it returns
        ''' the same as S58_R1_UtDistr(False). Callers that need the other reading must use the
        ''' overload with the flag.
        ''' </summary>
        Public Overloads Property S58_R1_UtDistr() As Long
            Get
                ' Example: after assigning S58_R1_UtDistr = -250, this getter and
                ' S58_R1_UtDistr(False) make the same call on that cell. Only S58_R1_UtDistr(True)
                ' passes True.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R1_UtDistrColumn), dt760_178.S58_R1_UtDistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Only the getters take the negative-handling flag. The setter hands the value to
                ' SetField with no such option, so the flag is a read-time choice only.
                MyBase.SetField(Me(dt760_178.S58_R1_UtDistrColumn), value, dt760_178.S58_R1_UtDistrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This reads the same column as the property above, so a value written through that setter
        ''' is what this overload reads. The two differ only in the bolNegative argument.
        ''' </summary>
        Public Overloads ReadOnly Property S58_R1_UtDistr(ByVal bolNegative As Boolean) As Long
            Get
                ' Overloads must stay on both forms of this name. Visual Basic rejects a name
                ' whose overloads mix declarations with and without the modifier.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R1_UtDistrColumn), dt760_178.S58_R1_UtDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SalIni, ImpAppl, Com6, Com7 and SalFin each repeat the R1 pattern. A read/write property
        ''' reads with False, and a read-only overload takes the flag. Changing one member of a pair
        ''' without the other makes the two reads of a column diverge.
        ''' </summary>
        Public Overloads Property S58_R2_SalIni() As Long
            Get
                ' Like every Long getter in this file, this one goes through MyBase, so an
                ' override of GetFieldlong in this class would not be reached here.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_SalIniColumn), dt760_178.S58_R2_SalIniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes a Long, so amounts up to 9,223,372,036,854,775,807 can be
                ' stored, well beyond the Short limit of S58_Trasp.
                MyBase.SetField(Me(dt760_178.S58_R2_SalIniColumn), value, dt760_178.S58_R2_SalIniColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S58_R2_SalIni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_SalIniColumn), dt760_178.S58_R2_SalIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S58_R2_ImpAppl() As Long
            Get
                ' ImpAppl reads its own column with the fixed False, like SalIni above.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_ImpApplColumn), dt760_178.S58_R2_ImpApplColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S58_R2_ImpApplColumn), value, dt760_178.S58_R2_ImpApplColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S58_R2_ImpAppl(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag form of ImpAppl differs from the getter above only in forwarding
                ' bolNegative.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_ImpApplColumn), dt760_178.S58_R2_ImpApplColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S58_R2_Com6() As Long
            Get
                ' Com6 and Com7 are separate columns. The same value written to one does not
                ' appear in the other.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_Com6Column), dt760_178.S58_R2_Com6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S58_R2_Com6Column), value, dt760_178.S58_R2_Com6Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S58_R2_Com6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_Com6Column), dt760_178.S58_R2_Com6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S58_R2_Com7() As Long
            Get
                ' Com7 follows the R2 pattern unchanged.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_Com7Column), dt760_178.S58_R2_Com7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S58_R2_Com7Column), value, dt760_178.S58_R2_Com7Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S58_R2_Com7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_Com7Column), dt760_178.S58_R2_Com7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S58_R2_SalFin() As Long
            Get
                ' SalFin is stored independently. Nothing in these properties derives it from
                ' SalIni, ImpAppl, Com6 or Com7, so callers set each one.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_SalFinColumn), dt760_178.S58_R2_SalFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S58_R2_SalFinColumn), value, dt760_178.S58_R2_SalFinColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S58_R2_SalFin(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last flag overload of the S58 block. The S59 block below repeats the
                ' same eleven properties.
                Return MyBase.GetFieldlong(Me(dt760_178.S58_R2_SalFinColumn), dt760_178.S58_R2_SalFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S59 block mirrors S58 field for field, with the same types and the same overload
        ''' pairs. Each property targets bridator own S59 column, and the two blocks share no storage.
        ''' </summary>
        Public Property S59_Trasp() As Short
            Get
                ' Example: writing S58_Trasp = 3 leaves this property at its prior value, since it
                ' reads S59_TraspColumn only.
                Return Me.GetFieldShort(Me(dt760_178.S59_TraspColumn), dt760_178.S59_TraspColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_178.S59_TraspColumn), value, dt760_178.S59_TraspColumn.ColumnName)
            End Set
        End Property

        Public Property S59_CodFisCont() As String
            Get
                ' This getter follows the same string path as S58_CodFisCont but reads its own
                ' column.
                Return Me.GetFieldString(Me(dt760_178.S59_CodFisContColumn), dt760_178.S59_CodFisContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S59_CodFisContColumn), value, dt760_178.S59_CodFisContColumn.ColumnName)
            End Set
        End Property

        Public Property S59_Denom1() As String
            Get
                Return Me.GetFieldString(Me(dt760_178.S59_Denom1Column), dt760_178.S59_Denom1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S59_Denom1Column), value, dt760_178.S59_Denom1Column.ColumnName)
            End Set
        End Property

        Public Property S59_SoggNoRes() As String
            Get
                Return Me.GetFieldString(Me(dt760_178.S59_SoggNoResColumn), dt760_178.S59_SoggNoResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S59_SoggNoResColumn), value, dt760_178.S59_SoggNoResColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property S59_R1_UtDistr() As Long
            Get
                ' S59 amounts also go through MyBase, so they follow the same dispatch rule as the
                ' S58 amounts.
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R1_UtDistrColumn), dt760_178.S59_R1_UtDistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S59_R1_UtDistrColumn), value, dt760_178.S59_R1_UtDistrColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S59_R1_UtDistr(ByVal bolNegative As Boolean) As Long
            Get
                ' S59_R1_UtDistr(True) and S58_R1_UtDistr(True) call the same helper on different
                ' cells. Identical stored values give identical results.
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R1_UtDistrColumn), dt760_178.S59_R1_UtDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S59_R2_SalIni() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_SalIniColumn), dt760_178.S59_R2_SalIniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S59_R2_SalIniColumn), value, dt760_178.S59_R2_SalIniColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S59_R2_SalIni(ByVal bolNegative As Boolean) As Long
            Get
                ' This form forwards the flag for SalIni in the S59 block.
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_SalIniColumn), dt760_178.S59_R2_SalIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S59_R2_ImpAppl() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_ImpApplColumn), dt760_178.S59_R2_ImpApplColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S59_R2_ImpApplColumn), value, dt760_178.S59_R2_ImpApplColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S59_R2_ImpAppl(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_ImpApplColumn), dt760_178.S59_R2_ImpApplColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S59_R2_Com6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_Com6Column), dt760_178.S59_R2_Com6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S59_R2_Com6Column), value, dt760_178.S59_R2_Com6Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S59_R2_Com6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_Com6Column), dt760_178.S59_R2_Com6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S59_R2_Com7() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_Com7Column), dt760_178.S59_R2_Com7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S59_R2_Com7Column), value, dt760_178.S59_R2_Com7Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S59_R2_Com7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_Com7Column), dt760_178.S59_R2_Com7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S59_R2_SalFin() As Long
            Get
                ' The S59 SalFin is independent of every other R2 column, like its S58
                ' counterpart.
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_SalFinColumn), dt760_178.S59_R2_SalFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_178.S59_R2_SalFinColumn), value, dt760_178.S59_R2_SalFinColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S59_R2_SalFin(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the final Long flag overload in this class's shown parts. S60 adds no
                ' others.
                Return MyBase.GetFieldlong(Me(dt760_178.S59_R2_SalFinColumn), dt760_178.S59_R2_SalFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S60 has only a string and a Short, neither with a negative-handling overload. Unlike S58
        ''' and S59, it has no Long amounts.
        ''' </summary>
        Public Property S60_CodFis() As String
            Get
                ' S60_CodFis is read with GetFieldString, the same path as the S58 and S59
                ' strings, but on its own column.
                Return Me.GetFieldString(Me(dt760_178.S60_CodFisColumn), dt760_178.S60_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S60_CodFisColumn), value, dt760_178.S60_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S60_Cod() As Short
            Get
                ' S60_Cod is read through Me.GetFieldShort, so it follows the same Short rules as
                ' S58_Trasp and S59_Trasp.
                Return Me.GetFieldShort(Me(dt760_178.S60_CodColumn), dt760_178.S60_CodColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Writing S60_Cod updates only S60_CodColumn. The S60_CodFis string is left
                ' unchanged.
                Me.SetField(Me(dt760_178.S60_CodColumn), value, dt760_178.S60_CodColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
