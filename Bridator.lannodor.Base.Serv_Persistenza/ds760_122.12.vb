Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
	Inherits DataSetBase
    
    Partial Public Class _760_122Row
		Inherits DataRowBase
		
        ' Get/Set valore colonna CreImpSoci_P
        Public Property CreImpSoci_P() As Int64
            Get
                ' The parameterless getter always passes False for the negative flag. So
                ' CreImpSoci_P and CreImpSoci_P(False) return the same value, and only an explicit
                ' True changes how the read treats negatives.
                Return GetFieldlong(Me(dt760_122.CreImpSoci_PColumn), dt760_122.CreImpSoci_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The setter takes no negative flag, so any sign handling applies to reads only.
                ' The column name travels with the cell value so that SetField gets both.
                SetField(Me(dt760_122.CreImpSoci_PColumn), Value, dt760_122.CreImpSoci_PColumn.ColumnName)
            End Set
        End Property

        ' Get valore colonna CreImpSoci_P con gestione negativi
        Public ReadOnly Property CreImpSoci_P(ByVal bolNegative As Boolean) As Int64
            Get
                ' This overload is read-only because a VB property cannot pair an extra argument
                ' on the getter with a setter that lacks it. All writes go through the
                ' parameterless property above.
                Return GetFieldlong(Me(dt760_122.CreImpSoci_PColumn), dt760_122.CreImpSoci_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna ReddEst_P
        Public Property ReddEst_P() As Int64
            Get
                ' Same pattern as CreImpSoci_P: a plain read always passes False, and only the
                ' flagged overload can pass True.
                Return GetFieldlong(Me(dt760_122.ReddEst_PColumn), dt760_122.ReddEst_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.ReddEst_PColumn), Value, dt760_122.ReddEst_PColumn.ColumnName)
            End Set
        End Property

        ' Get valore colonna ReddEst_P con gestione negativi
        Public ReadOnly Property ReddEst_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.ReddEst_PColumn), dt760_122.ReddEst_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna EccImp_P
        Public Property EccImp_P() As Int64
            Get
                ' Same pattern: default read with False, flagged read-only overload below, and
                ' writes without a flag.
                Return GetFieldlong(Me(dt760_122.EccImp_PColumn), dt760_122.EccImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.EccImp_PColumn), Value, dt760_122.EccImp_PColumn.ColumnName)
            End Set
        End Property

        ' Get valore colonna EccImp_P con gestione negativi
        Public ReadOnly Property EccImp_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.EccImp_PColumn), dt760_122.EccImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna ReddImpEstPart_P
        Public Property ReddImpEstPart_P() As Int64
            Get
                ' Same pattern. The column object and bridator ColumnName must refer to the same
                ' column, or the value and the name handed to the helper would disagree.
                Return GetFieldlong(Me(dt760_122.ReddImpEstPart_PColumn), dt760_122.ReddImpEstPart_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.ReddImpEstPart_PColumn), Value, dt760_122.ReddImpEstPart_PColumn.ColumnName)
            End Set
        End Property

        ' Get valore colonna ReddImpEstPart_P con gestione negativi
        Public ReadOnly Property ReddImpEstPart_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.ReddImpEstPart_PColumn), dt760_122.ReddImpEstPart_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod01
        Public Property Tot_S1_Cod01() As Int64
            Get
                ' The Tot_S1 suffixes do not run in sequence: 01, 02, 03, 05, 06, 09, VS, TS, 17,
                ' 20, 24, 28, 34, 38. Each property binds to the column of exactly bridator own name. A
                ' new code needs a matching column in _760_122DataTable, or the reference will not
                ' compile.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod01Column), dt760_122.Tot_S1_Cod01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod01Column), Value, dt760_122.Tot_S1_Cod01Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod01 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod01(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passes the caller's flag through unchanged. Copying this block for a new column
                ' means replacing all three column references in each accessor, not just the
                ' property name.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod01Column), dt760_122.Tot_S1_Cod01Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod02
        Public Property Tot_S1_Cod02() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod02Column), dt760_122.Tot_S1_Cod02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod02Column), Value, dt760_122.Tot_S1_Cod02Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod02 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod02(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod02Column), dt760_122.Tot_S1_Cod02Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod03
        Public Property Tot_S1_Cod03() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod03Column), dt760_122.Tot_S1_Cod03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod03Column), Value, dt760_122.Tot_S1_Cod03Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod03 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod03(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod03Column), dt760_122.Tot_S1_Cod03Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod05
        Public Property Tot_S1_Cod05() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod05Column), dt760_122.Tot_S1_Cod05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod05Column), Value, dt760_122.Tot_S1_Cod05Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod05 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod05(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod05Column), dt760_122.Tot_S1_Cod05Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod06
        Public Property Tot_S1_Cod06() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod06Column), dt760_122.Tot_S1_Cod06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod06Column), Value, dt760_122.Tot_S1_Cod06Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod06 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod06(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod06Column), dt760_122.Tot_S1_Cod06Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod09
        Public Property Tot_S1_Cod09() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod09Column), dt760_122.Tot_S1_Cod09Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod09Column), Value, dt760_122.Tot_S1_Cod09Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod09 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod09(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod09Column), dt760_122.Tot_S1_Cod09Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_CodVS
        Public Property Tot_S1_CodVS() As Int64
            Get
                ' VS and TS are letter suffixes placed among the numbered codes. Use them as they
                ' stand; their names must match the table's columns exactly.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodVSColumn), dt760_122.Tot_S1_CodVSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_CodVSColumn), Value, dt760_122.Tot_S1_CodVSColumn.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_CodVS con gestione negativi
        Public ReadOnly Property Tot_S1_CodVS(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodVSColumn), dt760_122.Tot_S1_CodVSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_CodTS
        Public Property Tot_S1_CodTS() As Int64
            Get
                ' Same three-accessor pattern as the numbered codes: default read with False,
                ' flagged read-only overload, and a setter without a flag.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodTSColumn), dt760_122.Tot_S1_CodTSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_CodTSColumn), Value, dt760_122.Tot_S1_CodTSColumn.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_CodTS con gestione negativi
        Public ReadOnly Property Tot_S1_CodTS(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodTSColumn), dt760_122.Tot_S1_CodTSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod17
        Public Property Tot_S1_Cod17() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod17Column), dt760_122.Tot_S1_Cod17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod17Column), Value, dt760_122.Tot_S1_Cod17Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod17 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod17(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod17Column), dt760_122.Tot_S1_Cod17Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod20
        Public Property Tot_S1_Cod20() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod20Column), dt760_122.Tot_S1_Cod20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod20Column), Value, dt760_122.Tot_S1_Cod20Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod20 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod20(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod20Column), dt760_122.Tot_S1_Cod20Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod24
        Public Property Tot_S1_Cod24() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod24Column), dt760_122.Tot_S1_Cod24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod24Column), Value, dt760_122.Tot_S1_Cod24Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod24 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod24(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod24Column), dt760_122.Tot_S1_Cod24Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod28
        Public Property Tot_S1_Cod28() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod28Column), dt760_122.Tot_S1_Cod28Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod28Column), Value, dt760_122.Tot_S1_Cod28Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod28 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod28(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod28Column), dt760_122.Tot_S1_Cod28Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod34
        Public Property Tot_S1_Cod34() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod34Column), dt760_122.Tot_S1_Cod34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod34Column), Value, dt760_122.Tot_S1_Cod34Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod34 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod34(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod34Column), dt760_122.Tot_S1_Cod34Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Get/Set valore colonna Tot_S1_Cod38
        Public Property Tot_S1_Cod38() As Int64
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod38Column), dt760_122.Tot_S1_Cod38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_122.Tot_S1_Cod38Column), Value, dt760_122.Tot_S1_Cod38Column.ColumnName)
            End Set
        End Property

        ' Get valore colonna Tot_S1_Cod38 con gestione negativi
        Public ReadOnly Property Tot_S1_Cod38(ByVal bolNegative As Boolean) As Int64
            Get
                ' Last column of the row. Every column here is read and written as Int64, so a
                ' changed column type in the table must be matched in these property signatures.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod38Column), dt760_122.Tot_S1_Cod38Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class ' fine Class _760_122Row


End Class ' fine Partial Class ds760_122
