' Exposes the numeric cells of a _IVA_016Row as Long properties, usually as a pair per column: a
' parameterless property that reads and writes, and an overload taking bolNegative that is used
' for reads. Every getter hands the raw cell Me(column) and that column's name, both taken from
' the same dtIVA_016 column object, to GetFieldlong inherited from DataRowBase. Every setter with
' a body hands the current cell, the new value and the name to SetField. The properties share no
' state beyond the row itself, so they can be called in any order, and each property names exactly
' one column.
Imports Bridator.Framework.Base.Serv_DefBase

#Region "Dataset"

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

#Region "Classes"

#Region "_IVA_016Row"
    Partial Public Class _IVA_016Row
        Inherits DataRowBase

        ''' <summary>
        ''' E32Ins has only the bolNegative form, so every read must choose the flag explicitly; the
        ''' caller's value goes to GetFieldlong unchanged.
        ''' </summary>
        Public Property E32Ins(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes the DataRow by its DataColumn and returns the stored object,
                ' throwing if that column does not belong to this row's table; GetFieldlong then
                ' turns that object into the Long returned here.
                Return GetFieldlong(Me(dtIVA_016.E32InsColumn), _
                    dtIVA_016.E32InsColumn.ColumnName, _
                    bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property

        ''' <summary>
        ''' Read and write form of E32Rip: the getter fixes bolNegative at False, so E32Rip and
        ''' E32Rip(False) make identical calls and return the same value for the same cell.
        ''' </summary>
        Public Property E32Rip() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32RipColumn), _
                       dtIVA_016.E32RipColumn.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current contents rather than the column object,
                ' then the new Long, then the column name, all three drawn from E32RipColumn.
                SetField(Me(dtIVA_016.E32RipColumn), _
                    Value, _
                    dtIVA_016.E32RipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Lets the caller choose bolNegative on reads; E32Rip(True) passes True where the
        ''' parameterless getter passes False, and any difference between the two results comes from
        ''' GetFieldlong alone. Stores to E32Rip go through the parameterless form, whose setter
        ''' calls SetField.
        ''' </summary>
        Public Property E32Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32RipColumn), _
                       dtIVA_016.E32RipColumn.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property

        ''' <summary>
        ''' The column object and bridator ColumnName must name the same column in the getter, the setter
        ''' and the overload. If a property is copied and one place is left unchanged, it reads one
        ''' line and writes another.
        ''' </summary>
        Public Property E32() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32Column), _
                       dtIVA_016.E32Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E32Column), _
                    Value, _
                    dtIVA_016.E32Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as E32 except that the caller supplies bolNegative; E32(False) and E32 go
        ''' through exactly the same GetFieldlong call on E32Column.
        ''' </summary>
        Public Property E32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32Column), _
                       dtIVA_016.E32Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' E33 follows the same getter and setter pattern on E33Column; nothing here links it to
        ''' E32 or E34OpNoSogg, so each is read and stored independently.
        ''' </summary>
        Public Property E33() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E33Column), _
                       dtIVA_016.E33Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E33Column), _
                    Value, _
                    dtIVA_016.E33Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-side overload for E33 with a caller-chosen bolNegative; stores still go through the
        ''' parameterless E33.
        ''' </summary>
        Public Property E33(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E33Column), _
                       dtIVA_016.E33Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' Same pairing as E32, on bridator own column.
        ''' </summary>
        Public Property E34OpNoSogg() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E34OpNoSoggColumn), _
                       dtIVA_016.E34OpNoSoggColumn.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E34OpNoSoggColumn), _
                    Value, _
                    dtIVA_016.E34OpNoSoggColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Mirrors E34OpNoSogg with bolNegative supplied by the caller instead of fixed at False.
        ''' </summary>
        Public Property E34OpNoSogg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E34OpNoSoggColumn), _
                       dtIVA_016.E34OpNoSoggColumn.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' E35 is stored in bridator own column. Nothing in these properties derives it from E35c2 to
        ''' E35c9, so changing one of those leaves E35 as it was.
        ''' </summary>
        Public Property E35() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35Column), _
                       dtIVA_016.E35Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' Because E35 is a plain stored cell, the order in which E35 and E35c2 to E35c9
                ' are assigned does not change what any of them reads back afterwards.
                SetField(Me(dtIVA_016.E35Column), _
                    Value, _
                    dtIVA_016.E35Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Caller-chosen bolNegative read of E35Column; E35(False) equals the parameterless E35.
        ''' </summary>
        Public Property E35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35Column), _
                       dtIVA_016.E35Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' E35c2 through E35c9 are eight separate columns, each with the same getter, setter and
        ''' overload. Adding another one means taking its own Column object from dtIVA_016 and using
        ''' it in all five places: the cell and the name in Get, in Set and in the overload.
        ''' </summary>
        Public Property E35c2() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c2Column), _
                       dtIVA_016.E35c2Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c2Column), _
                    Value, _
                    dtIVA_016.E35c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With bolNegative False this returns exactly what E35c2 returns; only GetFieldlong
        ''' decides what True changes.
        ''' </summary>
        Public Property E35c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c2Column), _
                       dtIVA_016.E35c2Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property E35c3() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c3Column), _
                       dtIVA_016.E35c3Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' Writes E35c3 alone; E35 and the neighbouring E35c columns keep their stored
                ' values.
                SetField(Me(dtIVA_016.E35c3Column), _
                    Value, _
                    dtIVA_016.E35c3Column.ColumnName)
            End Set
        End Property

        Public Property E35c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c3Column), _
                       dtIVA_016.E35c3Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property E35c4() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c4Column), _
                       dtIVA_016.E35c4Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current E35c4 cell, the new value and E35c4Column's name in
                ' that order, the same argument order used by every setter in this class.
                SetField(Me(dtIVA_016.E35c4Column), _
                    Value, _
                    dtIVA_016.E35c4Column.ColumnName)
            End Set
        End Property

        Public Property E35c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c4Column), _
                       dtIVA_016.E35c4Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property E35c5() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c5Column), _
                       dtIVA_016.E35c5Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' Stores only into E35c5Column; a later read of E35c5 returns what GetFieldlong
                ' makes of the stored object, not necessarily the Long passed in.
                SetField(Me(dtIVA_016.E35c5Column), _
                    Value, _
                    dtIVA_016.E35c5Column.ColumnName)
            End Set
        End Property

        Public Property E35c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c5Column), _
                       dtIVA_016.E35c5Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property E35c6() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c6Column), _
                       dtIVA_016.E35c6Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' Same single-column write as the other E35c setters, here on E35c6Column.
                SetField(Me(dtIVA_016.E35c6Column), _
                    Value, _
                    dtIVA_016.E35c6Column.ColumnName)
            End Set
        End Property

        Public Property E35c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c6Column), _
                       dtIVA_016.E35c6Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property E35c7() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c7Column), _
                       dtIVA_016.E35c7Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' Same single-column write, here on E35c7Column.
                SetField(Me(dtIVA_016.E35c7Column), _
                    Value, _
                    dtIVA_016.E35c7Column.ColumnName)
            End Set
        End Property

        Public Property E35c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c7Column), _
                       dtIVA_016.E35c7Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property E35c8() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c8Column), _
                       dtIVA_016.E35c8Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' Same single-column write, here on E35c8Column.
                SetField(Me(dtIVA_016.E35c8Column), _
                    Value, _
                    dtIVA_016.E35c8Column.ColumnName)
            End Set
        End Property

        Public Property E35c8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c8Column), _
                       dtIVA_016.E35c8Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' Last of the eight E35c columns; like the others it is never summed into E35 by these
        ''' properties.
        ''' </summary>
        Public Property E35c9() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c9Column), _
                       dtIVA_016.E35c9Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c9Column), _
                    Value, _
                    dtIVA_016.E35c9Column.ColumnName)
            End Set
        End Property

        Public Property E35c9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c9Column), _
                       dtIVA_016.E35c9Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' E36 is an independent column read with bolNegative False and written through SetField,
        ''' following the same pairing as E32.
        ''' </summary>
        Public Property E36() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E36Column), _
                       dtIVA_016.E36Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E36Column), _
                    Value, _
                    dtIVA_016.E36Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-side overload of E36 with the flag left to the caller.
        ''' </summary>
        Public Property E36(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E36Column), _
                       dtIVA_016.E36Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' E37Art32 and E37Altre are two stored columns that sit beside E37; nothing in these
        ''' properties adds them together.
        ''' </summary>
        Public Property E37Art32() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37Art32Column), _
                       dtIVA_016.E37Art32Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E37Art32Column), _
                    Value, _
                    dtIVA_016.E37Art32Column.ColumnName)
            End Set
        End Property

        Public Property E37Art32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37Art32Column), _
                       dtIVA_016.E37Art32Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' Reads E37AltreColumn with bolNegative False; for example, after E37Altre = 40 and
        ''' E37Art32 = 60, E37 still returns whatever was last stored in E37Column, not 100.
        ''' </summary>
        Public Property E37Altre() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37AltreColumn), _
                       dtIVA_016.E37AltreColumn.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E37AltreColumn), _
                    Value, _
                    dtIVA_016.E37AltreColumn.ColumnName)
            End Set
        End Property

        Public Property E37Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37AltreColumn), _
                       dtIVA_016.E37AltreColumn.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' E37 is read and written from E37Column alone, so any total of E37Art32 and E37Altre has
        ''' to be computed and assigned by the caller.
        ''' </summary>
        Public Property E37() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37Column), _
                       dtIVA_016.E37Column.ColumnName, _
                       False)
            End Get
            Set(ByVal Value As Long)
                ' Stores the given number as is; setting E37 leaves E37Art32 and E37Altre
                ' untouched.
                SetField(Me(dtIVA_016.E37Column), _
                    Value, _
                    dtIVA_016.E37Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last overload in the class: a caller-chosen bolNegative read of E37Column, identical to
        ''' E37 when the flag is False.
        ''' </summary>
        Public Property E37(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37Column), _
                       dtIVA_016.E37Column.ColumnName, _
                       bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

    End Class
#End Region

#End Region

End Class

#End Region
