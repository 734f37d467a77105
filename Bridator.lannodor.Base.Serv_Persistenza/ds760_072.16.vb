Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase

#Region " dt760_072 "
    Partial Public Class _760_072Row
        Inherits DataRowBase

#Region "GET/SET field methods"

        ''' <summary>
        ''' Shadows hides every DataRowBase member named ReddEsenteAltro, whatever its parameters.
        ''' Code holding the row as _760_072Row binds here, while code holding it as DataRowBase
        ''' still reaches the base member.
        ''' </summary>
        Public Shadows ReadOnly Property ReddEsenteAltro(ByVal bolNegative As Boolean) As Long
            Get
                ' Me.Item(column) is the explicit form of the default indexer written as
                ' Me(column) in the other partial file. It hands GetFieldlong the raw Object cell,
                ' which can be DBNull for a column never filled, and turning that into a Long is
                ' left to GetFieldlong.
                Return Me.GetFieldlong(Me.Item(dt760_072.ReddEsenteAltroColumn), dt760_072.ReddEsenteAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Long amount comes as a pair. This parameterless form always reads with the flag
        ''' fixed at False, and it is the only form that writes. The overload below lets the caller
        ''' choose the flag. Reading BonusCapEsente and BonusCapEsente(False) makes the same call
        ''' with the same arguments.
        ''' </summary>
        Public Property BonusCapEsente() As Long
            Get
                ' Here the same DataColumn supplies both the cell and its ColumnName, so the name
                ' given to GetFieldlong describes the value actually being read.
                Return Me.GetFieldlong(Me.Item(dt760_072.BonusCapEsenteColumn), dt760_072.BonusCapEsenteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag, so the value is handed to the base exactly as given.
                ' Any negative handling applies only when reading, through the flag passed to the
                ' getter.
                Me.SetField(Of Long)(Me.Item(dt760_072.BonusCapEsenteColumn), Value, dt760_072.BonusCapEsenteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells the pair apart by argument count. row.BonusCapEsente(True) reaches this
        ''' overload, and row.BonusCapEsente reaches the one above. Renaming or removing either form
        ''' breaks only the callers of that form.
        ''' </summary>
        Public ReadOnly Property BonusCapEsente(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing False here produces exactly the call made by the parameterless getter
                ' above. Only True asks GetFieldlong for different handling.
                Return Me.GetFieldlong(Me.Item(dt760_072.BonusCapEsenteColumn), dt760_072.BonusCapEsenteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PatentBox_c2 follows the same pair pattern. This form reads with the flag fixed at False
        ''' and is the only one that can be assigned.
        ''' </summary>
        Public Property PatentBox_c2() As Long
            Get
                ' Reading row.PatentBox_c2 and row.PatentBox_c2(False) reaches GetFieldlong with
                ' identical arguments, so the two can be swapped freely when reading.
                Return Me.GetFieldlong(Me.Item(dt760_072.PatentBox_c2Column), dt760_072.PatentBox_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' With Option Strict Off, a Double assigned to this property is converted to Long
                ' implicitly with round-half-to-even before this line runs. For example, 2.5 is
                ' stored as 2 and 3.5 as 4. A value beyond the Long range raises OverflowException
                ' before SetField is reached.
                Me.SetField(Of Long)(Me.Item(dt760_072.PatentBox_c2Column), Value, dt760_072.PatentBox_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, a statement such as row.PatentBox_c2(True) = 5 does
        ''' not compile, and writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.PatentBox_c2Column), dt760_072.PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsenteImpSocC3 and EsenteImpSocC4 differ only in their suffix. If a copied block kept
        ''' the C3 column inside the C4 property, it would read and write the wrong cell without any
        ''' error.
        ''' </summary>
        Public Property EsenteImpSocC3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.EsenteImpSocC3Column), dt760_072.EsenteImpSocC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell's current value is fetched first and passed to SetField along with the
                ' new one. The Of Long type argument has to change together with the property
                ' type.
                Me.SetField(Of Long)(Me.Item(dt760_072.EsenteImpSocC3Column), Value, dt760_072.EsenteImpSocC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag only shapes how the value is read. It has no effect on what the setter above
        ''' stores.
        ''' </summary>
        Public ReadOnly Property EsenteImpSocC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.EsenteImpSocC3Column), dt760_072.EsenteImpSocC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EsenteImpSocC4() As Long
            Get
                ' This column's object appears twice in the call, and both references must point
                ' to EsenteImpSocC4Column for the name and value to match.
                Return Me.GetFieldlong(Me.Item(dt760_072.EsenteImpSocC4Column), dt760_072.EsenteImpSocC4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value goes to SetField unchanged, so a negative amount is stored negative
                ' whichever flag later readers pass.
                Me.SetField(Of Long)(Me.Item(dt760_072.EsenteImpSocC4Column), Value, dt760_072.EsenteImpSocC4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsenteImpSocC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.EsenteImpSocC4Column), dt760_072.EsenteImpSocC4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsNaviPescaC5 is a plain stored amount. Nothing in this class derives it from or feeds
        ''' it into another column.
        ''' </summary>
        Public Property EsNaviPescaC5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.EsNaviPescaC5Column), dt760_072.EsNaviPescaC5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with the other Long setters, SetField receives the old cell, the new value
                ' and the column name in that order, and the order must match the other setters.
                Me.SetField(Of Long)(Me.Item(dt760_072.EsNaviPescaC5Column), Value, dt760_072.EsNaviPescaC5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A caller that needs the flag for this column must use this overload, because the
        ''' parameterless getter always passes False.
        ''' </summary>
        Public ReadOnly Property EsNaviPescaC5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.EsNaviPescaC5Column), dt760_072.EsNaviPescaC5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FinEticaDet has the same pair layout, so adding or renaming the column means editing
        ''' both the read-write and the read-only accessor.
        ''' </summary>
        Public Property FinEticaDet() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.FinEticaDetColumn), dt760_072.FinEticaDetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_072.FinEticaDetColumn), Value, dt760_072.FinEticaDetColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag form reads the same cell as the getter above, and only the last argument
        ''' differs.
        ''' </summary>
        Public ReadOnly Property FinEticaDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.FinEticaDetColumn), dt760_072.FinEticaDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is stored in bridator own column like any other amount. Nothing in this class
        ''' recomputes it when the component amounts change, so writing a component leaves the total
        ''' as it was.
        ''' </summary>
        Public Property ReddEsenteTOT() As Long
            Get
                ' Reading the total returns only its own stored cell, with no sum taken over other
                ' columns at read time.
                Return Me.GetFieldlong(Me.Item(dt760_072.ReddEsenteTOTColumn), dt760_072.ReddEsenteTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' For example, if two components are written as 100 and 50 while the total holds
                ' 0, it still reads 0 until 150 is assigned here.
                Me.SetField(Of Long)(Me.Item(dt760_072.ReddEsenteTOTColumn), Value, dt760_072.ReddEsenteTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEsenteTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True changes only how the stored total is read back. The stored value
                ' itself stays the same.
                Return Me.GetFieldlong(Me.Item(dt760_072.ReddEsenteTOTColumn), dt760_072.ReddEsenteTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CompNegSC_SP and RimanenzaSC_SP share the SC_SP suffix, so when copying accessors take
        ''' care that each property names its own column object.
        ''' </summary>
        Public Property CompNegSC_SP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.CompNegSC_SPColumn), dt760_072.CompNegSC_SPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_072.CompNegSC_SPColumn), Value, dt760_072.CompNegSC_SPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' When bolNegative is False this returns the same result as the parameterless CompNegSC_SP
        ''' getter.
        ''' </summary>
        Public ReadOnly Property CompNegSC_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.CompNegSC_SPColumn), dt760_072.CompNegSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RimanenzaSC_SP is read and written independently of CompNegSC_SP, and assigning one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property RimanenzaSC_SP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.RimanenzaSC_SPColumn), dt760_072.RimanenzaSC_SPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_072.RimanenzaSC_SPColumn), Value, dt760_072.RimanenzaSC_SPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimanenzaSC_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.RimanenzaSC_SPColumn), dt760_072.RimanenzaSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IFRS9 is stored as a Long like the amounts around it, so fractional input is rounded on
        ''' assignment and not kept.
        ''' </summary>
        Public Property IFRS9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.IFRS9Column), dt760_072.IFRS9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_072.IFRS9Column), Value, dt760_072.IFRS9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this overload lets a caller pass True when reading IFRS9.
        ''' </summary>
        Public ReadOnly Property IFRS9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.IFRS9Column), dt760_072.IFRS9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the exempt-income total, this is a stored column that is written only through bridator
        ''' own setter here. Updating the negative components does not change it.
        ''' </summary>
        Public Property CompNegTOT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.CompNegTOTColumn), dt760_072.CompNegTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' For example, assigning new negative components of 30 and 20 leaves this total at
                ' its earlier value until 50 is written here explicitly.
                Me.SetField(Of Long)(Me.Item(dt760_072.CompNegTOTColumn), Value, dt760_072.CompNegTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompNegTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.CompNegTOTColumn), dt760_072.CompNegTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RimanOp_SP_ENC keeps the same pair of accessors, and assignment is possible only through
        ''' this parameterless form.
        ''' </summary>
        Public Property RimanOp_SP_ENC() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.RimanOp_SP_ENCColumn), dt760_072.RimanOp_SP_ENCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_072.RimanOp_SP_ENCColumn), Value, dt760_072.RimanOp_SP_ENCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload forwards bolNegative unchanged, so any change to the column or name
        ''' arguments has to be made in both RimanOp_SP_ENC accessors.
        ''' </summary>
        Public ReadOnly Property RimanOp_SP_ENC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.RimanOp_SP_ENCColumn), dt760_072.RimanOp_SP_ENCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Day counts are Short and have no overload that takes a flag, because GetFieldShort is
        ''' called without one. Their range is -32768 to 32767. With Option Strict Off, a wider
        ''' integer passed to the setter is narrowed implicitly. Under VB's default overflow
        ''' checking, a value such as 40000 raises an OverflowException at the call instead of being
        ''' stored.
        ''' </summary>
        Public Property NumGGIta() As Short
            Get
                ' GetFieldShort receives only the cell and the name. Every read of this column is
                ' therefore handled the same way, with no flag-dependent variant.
                Return Me.GetFieldShort(Me.Item(dt760_072.NumGGItaColumn), dt760_072.NumGGItaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' By this point Value is already a Short, so any narrowing of a wider caller value
                ' has already succeeded or thrown before SetField(Of Short) runs.
                Me.SetField(Of Short)(Me.Item(dt760_072.NumGGItaColumn), Value, dt760_072.NumGGItaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This has the same Short range and the same lack of a flag as NumGGIta. Changing either
        ''' day count to Long means changing both the getter helper and the SetField type argument
        ''' together.
        ''' </summary>
        Public Property NumGGEst() As Short
            Get
                ' Same two-argument read as NumGGIta. Switching this column to GetFieldlong would
                ' also need a flag argument and a Long return type.
                Return Me.GetFieldShort(Me.Item(dt760_072.NumGGEstColumn), dt760_072.NumGGEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Of Short type argument must match the property type. Changing one without
                ' the other would leave the getter and setter handling different types.
                Me.SetField(Of Short)(Me.Item(dt760_072.NumGGEstColumn), Value, dt760_072.NumGGEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From C06SpeseMan to the end of the region the Long pair pattern resumes, with the flag
        ''' taken from the caller in each read-only overload.
        ''' </summary>
        Public Property C06SpeseMan() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.C06SpeseManColumn), dt760_072.C06SpeseManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_072.C06SpeseManColumn), Value, dt760_072.C06SpeseManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overload for C06SpeseMan differs from its getter above only in the
        ''' forwarded flag.
        ''' </summary>
        Public ReadOnly Property C06SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.C06SpeseManColumn), dt760_072.C06SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C07AbPrinc is a standalone stored amount and is not tied by this class to any
        ''' neighbouring column.
        ''' </summary>
        Public Property C07AbPrinc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.C07AbPrincColumn), dt760_072.C07AbPrincColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_072.C07AbPrincColumn), Value, dt760_072.C07AbPrincColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading C07AbPrinc(False) is the same as reading C07AbPrinc with no argument.
        ''' </summary>
        Public ReadOnly Property C07AbPrinc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.C07AbPrincColumn), dt760_072.C07AbPrincColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C08C1093 and C08C1094 differ by a single digit, so mixing up their column objects when
        ''' editing would swap the two values without any error.
        ''' </summary>
        Public Property C08C1093() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.C08C1093Column), dt760_072.C08C1093Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This writes only the C08C1093 cell, and C08C1094 is left as it was.
                Me.SetField(Of Long)(Me.Item(dt760_072.C08C1093Column), Value, dt760_072.C08C1093Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C08C1093(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.C08C1093Column), dt760_072.C08C1093Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C08C1094 keeps the same structure as C08C1093, so both blocks should be changed together
        ''' if the helper calls change.
        ''' </summary>
        Public Property C08C1094() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.C08C1094Column), dt760_072.C08C1094Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_072.C08C1094Column), Value, dt760_072.C08C1094Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True reaches GetFieldlong for C08C1094 with the flag set, and this is the only
        ''' way to do so for this column.
        ''' </summary>
        Public ReadOnly Property C08C1094(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.C08C1094Column), dt760_072.C08C1094Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BILANCI_Ric85 is the last Long pair in the region and follows the same read-write plus
        ''' read-only layout.
        ''' </summary>
        Public Property BILANCI_Ric85() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.BILANCI_Ric85Column), dt760_072.BILANCI_Ric85Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Under Option Strict Off an assigned Integer widens to Long without loss, so
                ' small whole-number literals store exactly.
                Me.SetField(Of Long)(Me.Item(dt760_072.BILANCI_Ric85Column), Value, dt760_072.BILANCI_Ric85Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for BILANCI_Ric85 reads the same cell as the getter above, and only
        ''' bolNegative is passed through differently.
        ''' </summary>
        Public ReadOnly Property BILANCI_Ric85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_072.BILANCI_Ric85Column), dt760_072.BILANCI_Ric85Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
