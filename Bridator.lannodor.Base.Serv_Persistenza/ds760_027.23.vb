Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_027

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' In this file ReddDiv_P has only the sign-flag form, so callers always pass
        ''' bolNegative. No overload here defaults it to False.
        ''' </summary>
        Public Property ReddDiv_P(ByVal bolNegative As Boolean) As Long

            Get
                ' The cell and the name both come from ReddDiv_PColumn. If you copy this
                ' pattern for a new field, change both references together, or the value and
                ' the name passed on will describe different columns.
                Return GetFieldlong(Me(dt760_027.ReddDiv_PColumn), dt760_027.ReddDiv_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property

        ''' <summary>
        ''' The parameterless form is the read/write pair for the column. Bridator getter always
        ''' passes False, so it reads the same as ReddCessPart_P(False). Every parameterless
        ''' amount below does the same.
        ''' </summary>
        Public Property ReddCessPart_P() As Long

            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn, so the cell is found
                ' by column object. The name string goes to GetFieldlong only as a separate
                ' argument.
                Return GetFieldlong(Me(dt760_027.ReddCessPart_PColumn), dt760_027.ReddCessPart_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the same column object the getter reads from, so reads and
                ' writes address the same cell. The column name goes along with the value.
                SetField(Me(dt760_027.ReddCessPart_PColumn), Value, dt760_027.ReddCessPart_PColumn.ColumnName)
            End Set

        End Property
        ''' <summary>
        ''' The flag overload passes bolNegative to GetFieldlong unchanged. Use it where
        ''' negative amounts need the sign handling, and use the parameterless form otherwise.
        ''' Every amount below has this same pair of overloads.
        ''' </summary>
        Public Property ReddCessPart_P(ByVal bolNegative As Boolean) As Long

            Get
                ' ReddCessPart_P(True) reaches GetFieldlong with True, while ReddCessPart_P and
                ' ReddCessPart_P(False) both reach it with False; what the flag changes is decided
                ' inside GetFieldlong.
                Return GetFieldlong(Me(dt760_027.ReddCessPart_PColumn), dt760_027.ReddCessPart_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        ''' <summary>
        ''' RimbOnPrecEs_P has the same shape: the parameterless property reads with the flag fixed
        ''' to False and writes through SetField.
        ''' </summary>
        Public Property RimbOnPrecEs_P() As Long

            Get
                ' An empty cell comes back from the DataRow indexer as DBNull.Value rather than
                ' Nothing, so any handling of missing amounts happens in GetFieldlong, not in this
                ' getter.
                Return GetFieldlong(Me(dt760_027.RimbOnPrecEs_PColumn), dt760_027.RimbOnPrecEs_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell's current content read through the indexer, not
                ' the column itself, so SetField receives the old value, the new Value and the
                ' column name, in that order.
                SetField(Me(dt760_027.RimbOnPrecEs_PColumn), Value, dt760_027.RimbOnPrecEs_PColumn.ColumnName)
            End Set

        End Property
        ''' <summary>
        ''' Visual Basic binds a call with an argument, such as RimbOnPrecEs_P(True), to this
        ''' overload, and binds the bare name RimbOnPrecEs_P to the overload above.
        ''' </summary>
        Public Property RimbOnPrecEs_P(ByVal bolNegative As Boolean) As Long

            Get
                ' With Option Strict Off, if GetFieldlong returns a type wider than Long, the
                ' Return narrows it implicitly at run time. A value outside the Long range then
                ' raises an overflow there instead of failing to compile.
                Return GetFieldlong(Me(dt760_027.RimbOnPrecEs_PColumn), dt760_027.RimbOnPrecEs_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        ''' <summary>
        ''' In this file, ReddCompl_PColumn is touched only by the two ReddCompl_P overloads.
        ''' </summary>
        Public Property ReddCompl_P() As Long

            Get
                ' Reading a row whose RowState is Deleted through the indexer throws
                ' DeletedRowInaccessibleException, so this getter fails on deleted rows before
                ' GetFieldlong runs.
                Return GetFieldlong(Me(dt760_027.ReddCompl_PColumn), dt760_027.ReddCompl_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter reads the old value through the indexer first, so it also needs a
                ' readable row, and a deleted row fails here before SetField is reached.
                SetField(Me(dt760_027.ReddCompl_PColumn), Value, dt760_027.ReddCompl_PColumn.ColumnName)
            End Set

        End Property
        ''' <summary>
        ''' ReddCompl_P(False) returns the same as ReddCompl_P, because both send False to
        ''' GetFieldlong for the same column and name.
        ''' </summary>
        Public Property ReddCompl_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.ReddCompl_PColumn), dt760_027.ReddCompl_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        ''' <summary>
        ''' CredImp_P, AltCredImp_P and CredImpRU_P are three distinct columns. Writing one
        ''' leaves the other two as they were.
        ''' </summary>
        Public Property CredImp_P() As Long

            Get
                ' CredImp_PColumn is fetched twice per call, once for the cell and once for its
                ' ColumnName. Both come from dt760_027, so they stay in step as long as that
                ' member returns the same column each time.
                Return GetFieldlong(Me(dt760_027.CredImp_PColumn), dt760_027.CredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so only whole numbers can be written through this property.
                ' A caller holding a fractional amount must convert it before the assignment.
                SetField(Me(dt760_027.CredImp_PColumn), Value, dt760_027.CredImp_PColumn.ColumnName)
            End Set

        End Property
        ''' <summary>
        ''' In an expression, CredImp_P(True) looks like an indexer but resolves here; its argument
        ''' is the sign flag, not a position in the row.
        ''' </summary>
        Public Property CredImp_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.CredImp_PColumn), dt760_027.CredImp_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property ACEStartLib_P() As Long

            Get
                ' Because the flag is fixed to False, ACEStartLib_P and ACEStartLib_P(False) give
                ' the same result for any cell content.
                Return GetFieldlong(Me(dt760_027.ACEStartLib_PColumn), dt760_027.ACEStartLib_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ACEStartLib_PColumn), Value, dt760_027.ACEStartLib_PColumn.ColumnName)
            End Set

        End Property
        Public Property ACEStartLib_P(ByVal bolNegative As Boolean) As Long

            Get
                ' The flag is the only input that differs between this getter and the one above;
                ' the cell and the column name are the same.
                Return GetFieldlong(Me(dt760_027.ACEStartLib_PColumn), dt760_027.ACEStartLib_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        ''' <summary>
        ''' ReddImpon_P and ImpReddImpon_P are separate columns. Nothing in this row derives one
        ''' from the other, so each must be set on bridator own.
        ''' </summary>
        Public Property ReddImpon_P() As Long

            Get
                Return GetFieldlong(Me(dt760_027.ReddImpon_PColumn), dt760_027.ReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No range or sign check is made on Value here. A negative Long goes to SetField
                ' unchanged.
                SetField(Me(dt760_027.ReddImpon_PColumn), Value, dt760_027.ReddImpon_PColumn.ColumnName)
            End Set

        End Property
        Public Property ReddImpon_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.ReddImpon_PColumn), dt760_027.ReddImpon_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property ImpReddImpon_P() As Long

            Get
                ' ImpReddImpon_P mirrors ReddImpon_P on ImpReddImpon_PColumn. Swapping the two
                ' column references in either getter would read the other amount without any
                ' error.
                Return GetFieldlong(Me(dt760_027.ImpReddImpon_PColumn), dt760_027.ImpReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ImpReddImpon_PColumn), Value, dt760_027.ImpReddImpon_PColumn.ColumnName)
            End Set

        End Property
        Public Property ImpReddImpon_P(ByVal bolNegative As Boolean) As Long

            Get
                ' ImpReddImpon_P(True) and ReddImpon_P(True) pass the same flag but read different
                ' cells.
                Return GetFieldlong(Me(dt760_027.ImpReddImpon_PColumn), dt760_027.ImpReddImpon_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property DetrazImp_P() As Long

            Get
                ' DetrazImp_P is returned as stored, after GetFieldlong; this row does not combine
                ' it with any other column.
                Return GetFieldlong(Me(dt760_027.DetrazImp_PColumn), dt760_027.DetrazImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.DetrazImp_PColumn), Value, dt760_027.DetrazImp_PColumn.ColumnName)
            End Set

        End Property
        Public Property DetrazImp_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.DetrazImp_PColumn), dt760_027.DetrazImp_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        ''' <summary>
        ''' No property in this file computes ImpNetta_P from DetrazImp_P or any other column. Each
        ''' amount is stored and read exactly as it was given.
        ''' </summary>
        Public Property ImpNetta_P() As Long

            Get
                Return GetFieldlong(Me(dt760_027.ImpNetta_PColumn), dt760_027.ImpNetta_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing ImpNetta_P does not recompute or clear any other column of this row.
                SetField(Me(dt760_027.ImpNetta_PColumn), Value, dt760_027.ImpNetta_PColumn.ColumnName)
            End Set

        End Property
        Public Property ImpNetta_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.ImpNetta_PColumn), dt760_027.ImpNetta_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property AltCredImp_P() As Long

            Get
                ' This getter reads AltCredImp_PColumn, not CredImp_PColumn. The names differ only
                ' by a prefix, so a wrong reference made while copying would be easy to miss.
                Return GetFieldlong(Me(dt760_027.AltCredImp_PColumn), dt760_027.AltCredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.AltCredImp_PColumn), Value, dt760_027.AltCredImp_PColumn.ColumnName)
            End Set

        End Property
        Public Property AltCredImp_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.AltCredImp_PColumn), dt760_027.AltCredImp_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property RitTot_P() As Long

            Get
                ' RitTot_P is read as stored and is not summed from other columns in this row.
                Return GetFieldlong(Me(dt760_027.RitTot_PColumn), dt760_027.RitTot_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning RitTot_P does not update any other column in this file.
                SetField(Me(dt760_027.RitTot_PColumn), Value, dt760_027.RitTot_PColumn.ColumnName)
            End Set

        End Property
        Public Property RitTot_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.RitTot_PColumn), dt760_027.RitTot_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        ''' <summary>
        ''' Ires_P, IresDeb_P and IresCre_P are stored independently. Setting any of them here
        ''' does not update the others.
        ''' </summary>
        Public Property Ires_P() As Long

            Get
                ' Ires_PColumn supplies both the cell and the name, as in every getter in this row
                ' class.
                Return GetFieldlong(Me(dt760_027.Ires_PColumn), dt760_027.Ires_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Ires_PColumn), Value, dt760_027.Ires_PColumn.ColumnName)
            End Set

        End Property
        Public Property Ires_P(ByVal bolNegative As Boolean) As Long

            Get
                ' With bolNegative set to False, this returns the same as Ires_P.
                Return GetFieldlong(Me(dt760_027.Ires_PColumn), dt760_027.Ires_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property CredImpRU_P() As Long

            Get
                ' CredImpRU_P reads its own column; CredImp_P and AltCredImp_P are not consulted.
                Return GetFieldlong(Me(dt760_027.CredImpRU_PColumn), dt760_027.CredImpRU_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.CredImpRU_PColumn), Value, dt760_027.CredImpRU_PColumn.ColumnName)
            End Set

        End Property
        Public Property CredImpRU_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.CredImpRU_PColumn), dt760_027.CredImpRU_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property EccPrecDic_P() As Long

            Get
                ' EccPrecDic_P follows the same read path: the cell value, the column name and the
                ' fixed False flag all go to GetFieldlong.
                Return GetFieldlong(Me(dt760_027.EccPrecDic_PColumn), dt760_027.EccPrecDic_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.EccPrecDic_PColumn), Value, dt760_027.EccPrecDic_PColumn.ColumnName)
            End Set

        End Property
        Public Property EccPrecDic_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.EccPrecDic_PColumn), dt760_027.EccPrecDic_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        ''' <summary>
        ''' EccCompF24_P, EccPrecDic_P and AccEcc_P are separate columns, each read and written
        ''' only through bridator own pair of overloads.
        ''' </summary>
        Public Property EccCompF24_P() As Long

            Get
                Return GetFieldlong(Me(dt760_027.EccCompF24_PColumn), dt760_027.EccCompF24_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' EccCompF24_P is written only through this setter; assigning EccPrecDic_P or
                ' AccEcc_P does not touch EccCompF24_PColumn.
                SetField(Me(dt760_027.EccCompF24_PColumn), Value, dt760_027.EccCompF24_PColumn.ColumnName)
            End Set

        End Property
        Public Property EccCompF24_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.EccCompF24_PColumn), dt760_027.EccCompF24_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property AccEcc_P() As Long

            Get
                ' AccEcc_P returns what GetFieldlong makes of AccEcc_PColumn with the flag False.
                Return GetFieldlong(Me(dt760_027.AccEcc_PColumn), dt760_027.AccEcc_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.AccEcc_PColumn), Value, dt760_027.AccEcc_PColumn.ColumnName)
            End Set

        End Property
        Public Property AccEcc_P(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_027.AccEcc_PColumn), dt760_027.AccEcc_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property IresDeb_P() As Long

            Get
                ' IresDeb_P and IresCre_P read separate columns, so a row may hold values in both
                ' at once.
                Return GetFieldlong(Me(dt760_027.IresDeb_PColumn), dt760_027.IresDeb_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.IresDeb_PColumn), Value, dt760_027.IresDeb_PColumn.ColumnName)
            End Set

        End Property
        Public Property IresDeb_P(ByVal bolNegative As Boolean) As Long

            Get
                ' IresDeb_P(True) reaches GetFieldlong with True, while IresDeb_P reaches it with
                ' False.
                Return GetFieldlong(Me(dt760_027.IresDeb_PColumn), dt760_027.IresDeb_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        Public Property IresCre_P() As Long

            Get
                ' Like IresDeb_P, IresCre_P only reads the stored cell and derives nothing from
                ' the debit column.
                Return GetFieldlong(Me(dt760_027.IresCre_PColumn), dt760_027.IresCre_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.IresCre_PColumn), Value, dt760_027.IresCre_PColumn.ColumnName)
            End Set

        End Property
        Public Property IresCre_P(ByVal bolNegative As Boolean) As Long

            Get
                ' IresCre_P(True) and IresDeb_P(True) pass the same flag but different cells and
                ' column names, so their results are independent.
                Return GetFieldlong(Me(dt760_027.IresCre_PColumn), dt760_027.IresCre_PColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)


            End Set

        End Property
        ''' <summary>
        ''' CI_RedE does not follow the _P naming used above and has no sign-flag overload here.
        ''' Reads always pass False.
        ''' </summary>
        Public Property CI_RedE() As Long

            Get
                ' CI_RedEColumn supplies both the cell and its name, matching the _P getters
                ' despite the different naming.
                Return GetFieldlong(Me(dt760_027.CI_RedEColumn), dt760_027.CI_RedEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes a Long and passes the current cell, Value and column name in
                ' the same order as the _P setters, so CI_RedE is written exactly like them.
                SetField(Me(dt760_027.CI_RedEColumn), Value, dt760_027.CI_RedEColumn.ColumnName)
            End Set

        End Property

    End Class

End Class
