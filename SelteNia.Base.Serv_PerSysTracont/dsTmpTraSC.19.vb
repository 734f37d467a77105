' Gives typed Decimal and Boolean access to the cells of an X802RFSoc row, as part of the partial
' dsTmpTraSC data set class. Each property finds its cell through the column object held by
' dtX802RFSoc and casts the cell to the property type. When that cast fails with
' InvalidCastException, as it does for an empty cell, the property returns 0 or False. Writing
' goes the other way: a zero or False is stored as DBNull, and any other value is stored as given.
' Callers therefore see an empty cell and a stored zero as the same thing, and code that must tell
' them apart has to test the cell for DBNull directly.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Every property in this class follows one pattern. The getter casts the cell and returns
        ''' 0 (or False) when the cast throws InvalidCastException. The setter stores DBNull for 0
        ''' (or False) and the value itself otherwise.
        ''' </summary>
        Public Property X802_S103FdoRisc() As Decimal
            Get
                Try 
                    ' The cell is looked up by the column object from dtX802RFSoc, not by name. An
                    ' empty cell holds DBNull, and casting DBNull to Decimal throws
                    ' InvalidCastException, which sends the read to the Catch branch.
                    Return CType(Me(Me.dtX802RFSoc.X802_S103FdoRiscColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' Zero stands in for an empty cell, so this value does not show whether an
                    ' amount of 0 was ever entered. To find that out, the row's IsNull must be
                    ' called on this column.
                    Return 0
                End Try
            End Get
            Set
                ' Zero is never stored as a number: assigning 0 clears the cell to DBNull, so a
                ' later read returns 0 again through the Catch path. For example, setting 250.75
                ' stores 250.75, and setting 0 afterwards empties the cell rather than writing 0.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S103FdoRiscColumn) = System.Convert.DBNull
                Else
                    ' Negative amounts are not zero, so they are written unchanged. For example,
                    ' -40 is stored and read back as -40.
                    Me(Me.dtX802RFSoc.X802_S103FdoRiscColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S104TFR() As Decimal
            Get
                Try 
                    ' Only InvalidCastException is caught here. Other failures of the row indexer,
                    ' such as reading a row that has been deleted, are not handled and reach the
                    ' caller.
                    Return CType(Me(Me.dtX802RFSoc.X802_S104TFRColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00 also matches this test and clears the
                ' cell. The read afterwards gives plain 0, not 0.00, because the Catch branch
                ' returns the literal 0.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S104TFRColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S104TFRColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S105DebEntro12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S105DebEntro12Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' After 0 has been set, a raw read of the cell through the row indexer yields
                ' DBNull, not 0. Code that reads the column directly must handle DBNull, while
                ' this property already maps it to 0.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S105DebEntro12Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S105DebEntro12Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored in bridator own column, separate from X802_S105DebEntro12. Writing one never changes
        ''' the other.
        ''' </summary>
        Public Property X802_S106DebOltre12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S106DebOltre12Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S106DebOltre12Column) = System.Convert.DBNull
                Else
                    ' Nonzero values keep the scale they were given: setting 1200.50 stores
                    ' 1200.50, and the getter returns 1200.50.
                    Me(Me.dtX802RFSoc.X802_S106DebOltre12Column) = value
                End If
            End Set
        End Property

        Public Property X802_S107DebFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S107DebForColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S107DebForColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S107DebForColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A fresh row reads 0 here until a nonzero amount is set, because bridator cell starts empty.
        ''' </summary>
        Public Property X802_S108AltriDeb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S108AltriDebColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S108AltriDebColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S108AltriDebColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S109RatRiscPass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S109RatRiscPassColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S109RatRiscPassColumn) = System.Convert.DBNull
                Else
                    ' Any value that is not exactly zero is stored, however small. Setting 0.01
                    ' writes 0.01 and reads it back, while only an exact 0 empties the cell.
                    Me(Me.dtX802RFSoc.X802_S109RatRiscPassColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S111Ric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S111RicColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' A cell that holds an object which cannot be cast to Decimal also lands here.
                    ' It reads as 0 with nothing reported, the same as an empty cell.
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S111RicColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S111RicColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_S112_c1CostiDip and X802_S112_c2Costi are two columns. Each is cleared on bridator own
        ''' when set to zero.
        ''' </summary>
        Public Property X802_S112_c1CostiDip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S112_c1CostiDipColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    ' The property type is Decimal, so callers never receive Nothing. Clearing the
                    ' cell can be requested only by assigning 0.
                    Me(Me.dtX802RFSoc.X802_S112_c1CostiDipColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S112_c1CostiDipColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S112_c2Costi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S112_c2CostiColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S112_c2CostiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S112_c2CostiColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S101EsPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S101EsPrecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' X802_S101EsPrec and X802_S101EsCorr are written by separate setters, so setting
                ' one to 0 empties only its own cell and leaves the other as it was.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S101EsPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S101EsPrecColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S101EsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S101EsCorrColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S101EsCorrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S101EsCorrColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S106BarA() As Boolean
            Get
                Try 
                    ' This is the Boolean form of the same pattern. An empty cell makes the cast
                    ' throw InvalidCastException, and the getter answers False.
                    Return CType(Me(Me.dtX802RFSoc.X802_S106BarAColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' False is never stored: assigning False clears the cell to DBNull, so the column
                ' holds either True or an empty cell. For example, setting True and then False
                ' leaves the cell as DBNull, which reads back as False.
                If (value = False) Then
                    Me(Me.dtX802RFSoc.X802_S106BarAColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S106BarAColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Independent of X802_S106BarA and X802_S106BarC. Each marker has bridator own column.
        ''' </summary>
        Public Property X802_S106BarB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S106BarBColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX802RFSoc.X802_S106BarBColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S106BarBColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S106BarC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S106BarCColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX802RFSoc.X802_S106BarCColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S106BarCColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S106c2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S106c2Column),Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' Because an unchecked marker is stored as DBNull rather than False, a DataView or
                ' Select filter that looks for a stored False in this column matches none of these
                ' rows. A filter on null values finds them.
                If (value = False) Then
                    Me(Me.dtX802RFSoc.X802_S106c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S106c2Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike X802_S106c2, this one is Decimal, so bridator empty value reads as 0 rather than
        ''' False.
        ''' </summary>
        Public Property X802_S106c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S106c3Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S106c3Column) = System.Convert.DBNull
                Else
                    ' A fractional or negative nonzero Decimal is written exactly as given. Only
                    ' the exact value 0 is turned into DBNull.
                    Me(Me.dtX802RFSoc.X802_S106c3Column) = value
                End If
            End Set
        End Property

        Public Property X802_S106c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S106c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S106c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S106c4Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_S107 has bridator own column, distinct from X802_S107DebFor.
        ''' </summary>
        Public Property X802_S107() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S107Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S107Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S107Column) = value
                End If
            End Set
        End Property

        Public Property X802_BarACE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_BarACEColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' This follows the same True-or-empty rule as the X802_S106Bar markers: writing
                ' False clears the cell instead of storing False.
                If (value = False) Then
                    Me(Me.dtX802RFSoc.X802_BarACEColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_BarACEColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S113_PatrNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S113_PatrNettoColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S113_PatrNettoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S113_PatrNettoColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S113_UtilePerd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S113_UtilePerdColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' A negative result is not zero, so a value such as -1500 is stored as -1500. Only
                ' a result of exactly 0 leaves the cell empty.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S113_UtilePerdColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S113_UtilePerdColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S113_EccPreUnico() As Decimal
            Get
                Try 
                    ' Reading has no side effects: the getter never writes back, so an empty cell
                    ' stays DBNull after it has been read as 0.
                    Return CType(Me(Me.dtX802RFSoc.X802_S113_EccPreUnicoColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S113_EccPreUnicoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S113_EccPreUnicoColumn) = value
                End If
            End Set
        End Property

        Public Property X802_S113_EccNoAttr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S113_EccNoAttrColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S113_EccNoAttrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S113_EccNoAttrColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_S115c1 through X802_S115c10 are ten separate Decimal columns. Each is read and
        ''' cleared by its own property under the same zero-as-empty rule, and setting one never
        ''' touches another.
        ''' </summary>
        Public Property X802_S115c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c1Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c2Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c3Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c3Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c4Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c5Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c5Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c5Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c6Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c6Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c6Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c7Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c7Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c7Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c8Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c8Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c8Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c9Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c9Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c9Column) = value
                End If
            End Set
        End Property

        Public Property X802_S115c10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c10Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    ' For example, setting X802_S115c10 to 3 and then to 0 leaves the cell as
                    ' DBNull. The getter then returns 0 through its Catch branch, just as it does
                    ' for a new row where this value was never set.
                    Me(Me.dtX802RFSoc.X802_S115c10Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c10Column) = value
                End If
            End Set
        End Property

    End Class

End Class
