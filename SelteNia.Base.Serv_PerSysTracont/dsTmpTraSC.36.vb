Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X807REEntiRow
        Inherits System.Data.DataRow

#Region "Colonne"
        ''' <summary>
        ''' All Decimal properties in this row follow one rule: zero is stored as null and null
        ''' reads back as zero. A caller therefore cannot tell an explicit zero from a value that
        ''' was never set. Any non-zero value, negative ones included, is stored unchanged.
        ''' </summary>
        Public Property X807_E17SpeServizi As Decimal
            Get
                ' Only InvalidCastException is caught here. Reading a row that has been deleted
                ' from its table still raises DeletedRowInaccessibleException from the DataRow
                ' indexer, so callers must check RowState before they read amounts from such a
                ' row.
                Try
                    ' A null column holds DBNull, and CType of DBNull to Decimal throws
                    ' InvalidCastException. That is the path that produces the zero below.
                    Return CType(Me(Me.dtX807REEnti.X807_E17SpeServiziColumn), Decimal)
                Catch e As InvalidCastException
                    ' Because of this fallback, reading an unset amount never fails, and code that
                    ' sums these properties sees 0 for every null column.
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                ' Decimal equality ignores scale, so 0.00 also counts as zero here and is written
                ' as null.
                If (value = 0) Then
                    ' Storing DBNull instead of 0 keeps zeros out of the saved data. The getter
                    ' turns the null back into 0, so writing 0 and reading it back still gives 0.
                    Me(Me.dtX807REEnti.X807_E17SpeServiziColumn) = System.Convert.DBNull
                Else
                    ' A non-zero value goes through with its sign and scale. For example, writing
                    ' -12.50 stores -12.50, and the getter then returns -12.50 with the same two
                    ' decimal places.
                    Me(Me.dtX807REEnti.X807_E17SpeServiziColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The DataRow indexer is passed a DataColumn object, not a column name, so no lookup by
        ''' name happens on each read or write of this amount.
        ''' </summary>
        Public Property X807_E18 As Decimal
            Get
                Try
                    ' The setter never stores a 0. A 0 from this getter therefore comes from the
                    ' catch path, unless other code filled the column directly through the
                    ' indexer.
                    Return CType(Me(Me.dtX807REEnti.X807_E18Column), Decimal)
                Catch e As InvalidCastException
                    ' CType(0, Decimal) is zero with scale 0, so a null column reads as 0 and not
                    ' as 0.00, whatever scale the amount had before it was cleared.
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                ' Decimal negative zero and zeros of any scale, such as -0.0 or 0.000, all compare
                ' equal to 0 and take the null branch.
                If (value = 0) Then
                    ' If the column had AllowDBNull set to False, this assignment would raise
                    ' NoNullAllowedException instead of clearing the value. The zero-to-null rule
                    ' works only while the column accepts nulls.
                    Me(Me.dtX807REEnti.X807_E18Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E18Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Worked sequence: setting 150.25 stores 150.25, setting 0 afterwards replaces it with
        ''' DBNull, and a later read goes through the catch and returns 0.
        ''' </summary>
        Public Property X807_E19Altro As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E19AltroColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_E19AltroColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E19AltroColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Zero and null look the same through this property. Code that must know whether this
        ''' amount was ever entered has to test the column with the row's IsNull method.
        ''' </summary>
        Public Property X807_E19Costi As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E19CostiColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_E19CostiColumn) = System.Convert.DBNull
                Else
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. For a row already in a table with state Unchanged, it
                    ' also moves the row to Modified.
                    Me(Me.dtX807REEnti.X807_E19CostiColumn) = value
                End If
            End Set
        End Property

        Public Property X807_Filler07 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler07Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                ' A very small non-zero value such as 0.0000001 is not equal to 0, so it is stored
                ' as written rather than as null.
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_Filler07Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler07Column) = value
                End If
            End Set
        End Property

        Public Property X807_Filler08 As Decimal
            Get
                Try
                    ' The indexer reads the row's default version. While an edit started with
                    ' BeginEdit is open, this getter therefore sees the proposed value that the
                    ' setter just wrote.
                    Return CType(Me(Me.dtX807REEnti.X807_Filler08Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_Filler08Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler08Column) = value
                End If
            End Set
        End Property

        Public Property X807_E19IMU As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E19IMUColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_E19IMUColumn) = System.Convert.DBNull
                Else
                    ' The setter does not round the value. Any limit on precision or scale comes
                    ' from the column definition or from wherever the data is later saved.
                    Me(Me.dtX807REEnti.X807_E19IMUColumn) = value
                End If
            End Set
        End Property

        Public Property X807_E24 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E24Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_E24Column) = System.Convert.DBNull
                Else
                    ' This setter writes only its own column. No running total or other amount in
                    ' the row is updated as a side effect.
                    Me(Me.dtX807REEnti.X807_E24Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' All String properties in this row follow one rule: an empty value is stored as null and
        ''' read back as "", and a longer value is cut to bridator first three characters. A read after a
        ''' write can therefore return less than was written.
        ''' </summary>
        Public Property X807_C_GGPeriodo_17 As String
            Get
                Try
                    ' CType of DBNull to String throws InvalidCastException, and that is how a
                    ' null column becomes "" below.
                    Return CType(Me(Me.dtX807REEnti.X807_C_GGPeriodo_17Column), String)
                Catch e As InvalidCastException
                    ' A caller never receives DBNull from this getter: an unset code always reads
                    ' as "".
                    Return ""
                End Try
            End Get
            Set(value As String)
                ' In Visual Basic, comparing Nothing with "" with = is True, so Nothing is also
                ' stored as null and never reaches Left.
                If (value = "") Then
                    ' The column is left empty rather than holding an empty string. The getter
                    ' turns the null back into "", so writing "" and reading it back gives "".
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_17Column) = System.Convert.DBNull
                Else
                    ' Left keeps at most three characters. For example, "ABCDE" is stored as "ABC"
                    ' and "AB" is stored as "AB". A value made only of spaces is not equal to "",
                    ' so it is kept, trimmed to three spaces if longer.
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_17Column) = Left(value, 3)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same empty-to-null and three-character rule as X807_C_GGPeriodo_17.
        ''' </summary>
        Public Property X807_C_GGPeriodo_18 As String
            Get
                Try
                    ' The getter returns the stored string as it is. A value that other code put
                    ' into the column directly, not through this setter, comes back unchanged,
                    ' whatever its length.
                    Return CType(Me(Me.dtX807REEnti.X807_C_GGPeriodo_18Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(value As String)
                ' A single space is not equal to "", so it is stored as " ". Reading it back gives
                ' " ", which differs from the "" returned for a null column.
                If (value = "") Then
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_18Column) = System.Convert.DBNull
                Else
                    ' Left counts UTF-16 code units. A character outside the Basic Multilingual
                    ' Plane takes two of the three places and can be split at the cut.
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_18Column) = Left(value, 3)
                End If
            End Set
        End Property

        Public Property X807_C_GGPeriodo_19 As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_GGPeriodo_19Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(value As String)
                If (value = "") Then
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_19Column) = System.Convert.DBNull
                Else
                    ' If the requested length is larger than the string, Left returns the whole
                    ' string. Short values are stored as written, with no padding and no trailing
                    ' spaces added.
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_19Column) = Left(value, 3)
                End If
            End Set
        End Property

        Public Property X807_C_GGPeriodo_20 As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_GGPeriodo_20Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(value As String)
                If (value = "") Then
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_20Column) = System.Convert.DBNull
                Else
                    ' Nothing is trimmed before the cut. " AB" keeps its leading space and is
                    ' stored as " AB", while "  ABC" becomes "  A".
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_20Column) = Left(value, 3)
                End If
            End Set
        End Property

        Public Property X807_C_GGPeriodo_21 As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_GGPeriodo_21Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(value As String)
                If (value = "") Then
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_21Column) = System.Convert.DBNull
                Else
                    ' The test against "" runs before Left, so a value is never cut down to empty.
                    ' Any non-empty input leaves one to three characters in the column.
                    Me(Me.dtX807REEnti.X807_C_GGPeriodo_21Column) = Left(value, 3)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero-to-null rule as the amounts above. The X807_C_Cos5 and X807_C_Spe5 series both
        ''' run from _17 to _22, while the X807_C_GGPeriodo codes stop at _21.
        ''' </summary>
        Public Property X807_C_Cos5_17 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Cos5_17Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Cos5_17Column) = System.Convert.DBNull
                Else
                    ' Each column in this series is separate. Writing X807_C_Cos5_17 leaves _18 to
                    ' _22 untouched, and the row keeps no total across the series.
                    Me(Me.dtX807REEnti.X807_C_Cos5_17Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Cos5_18 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Cos5_18Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Cos5_18Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_C_Cos5_18Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Cos5_19 As Decimal
            Get
                Try
                    ' Trace: a column holding 7.5 returns 7.5 directly. A null column makes CType
                    ' throw, and the catch returns 0.
                    Return CType(Me(Me.dtX807REEnti.X807_C_Cos5_19Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Cos5_19Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_C_Cos5_19Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Cos5_20 As Decimal
            Get
                Try
                    ' CType converts the stored object to Decimal. Any stored value that cannot be
                    ' converted also raises InvalidCastException and reads as 0 through the same
                    ' catch, just like a null.
                    Return CType(Me(Me.dtX807REEnti.X807_C_Cos5_20Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Cos5_20Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_C_Cos5_20Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Cos5_21 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Cos5_21Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Cos5_21Column) = System.Convert.DBNull
                Else
                    ' Negative amounts are stored as they are, because only an exact zero takes
                    ' the null branch. Writing -3 stores -3.
                    Me(Me.dtX807REEnti.X807_C_Cos5_21Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Cos5_22 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Cos5_22Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Cos5_22Column) = System.Convert.DBNull
                Else
                    ' The value is assigned to the column as a Decimal. Any conversion or range
                    ' check for the column's own type happens inside the DataRow indexer, not
                    ' here.
                    Me(Me.dtX807REEnti.X807_C_Cos5_22Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero-to-null rule. Values written here and read back with 0 for null follow the
        ''' X807_C_Cos5 series one for one.
        ''' </summary>
        Public Property X807_C_Spe5_17 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Spe5_17Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Spe5_17Column) = System.Convert.DBNull
                Else
                    ' Nothing in this setter links the column to X807_C_Cos5_17. Each setter
                    ' writes only its own column, so keeping the two series in step is left to the
                    ' calling code.
                    Me(Me.dtX807REEnti.X807_C_Spe5_17Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Spe5_18 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Spe5_18Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Spe5_18Column) = System.Convert.DBNull
                Else
                    ' Writing the same non-zero value twice simply assigns it again. There is no
                    ' check against the current value before the write.
                    Me(Me.dtX807REEnti.X807_C_Spe5_18Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Spe5_19 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Spe5_19Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Spe5_19Column) = System.Convert.DBNull
                Else
                    ' Reading this property never changes the row. Even when the catch returns 0,
                    ' the column stays null and the row state is unaffected.
                    Me(Me.dtX807REEnti.X807_C_Spe5_19Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Spe5_20 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Spe5_20Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Spe5_20Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_C_Spe5_20Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Spe5_21 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Spe5_21Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Spe5_21Column) = System.Convert.DBNull
                Else
                    ' Once this amount holds a non-zero value, writing 0 is the only way to clear
                    ' it back to null through these properties.
                    Me(Me.dtX807REEnti.X807_C_Spe5_21Column) = value
                End If
            End Set
        End Property

        Public Property X807_C_Spe5_22 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_C_Spe5_22Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_C_Spe5_22Column) = System.Convert.DBNull
                Else
                    ' X807_C_Spe5_22 is the last column of this series. Like the others, it is
                    ' read and written on its own, with no check against the rest of the row.
                    Me(Me.dtX807REEnti.X807_C_Spe5_22Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a String column, unlike bridator Decimal neighbours X807_S14_c2Imp and
        ''' X807_S14_c4Imp. It follows the empty-to-null rule, and anything longer than three
        ''' characters is cut to three.
        ''' </summary>
        Public Property X807_S14_c1Num As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S14_c1NumColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(value As String)
                If (value = "") Then
                    Me(Me.dtX807REEnti.X807_S14_c1NumColumn) = System.Convert.DBNull
                Else
                    ' The value is kept as text and never parsed. "12" stays "12", and "1234" is
                    ' cut to "123" without any check that the characters are digits.
                    Me(Me.dtX807REEnti.X807_S14_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal amount: zero is stored as null and read back as 0.
        ''' </summary>
        Public Property X807_S14_c2Imp As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S14_c2ImpColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_S14_c2ImpColumn) = System.Convert.DBNull
                Else
                    ' This amount does not depend on X807_S14_c1Num. Writing "" to that property
                    ' does not clear this amount, and writing 0 here does not clear that string.
                    Me(Me.dtX807REEnti.X807_S14_c2ImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same three-character cut and empty-to-null rule as X807_S14_c1Num.
        ''' </summary>
        Public Property X807_S14_c3Num As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S14_c3NumColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(value As String)
                If (value = "") Then
                    Me(Me.dtX807REEnti.X807_S14_c3NumColumn) = System.Convert.DBNull
                Else
                    ' Because no number parsing takes place, "007" keeps its leading zeros and is
                    ' stored as "007". "0" is stored as "0", not as null, since only "" and
                    ' Nothing take the null branch.
                    Me(Me.dtX807REEnti.X807_S14_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property

        Public Property X807_S14_c4Imp As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S14_c4ImpColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_S14_c4ImpColumn) = System.Convert.DBNull
                Else
                    ' The zero test covers only this column. With X807_S14_c2Imp at 0 and this
                    ' amount at 5, only this column holds a value and the other stays null.
                    Me(Me.dtX807REEnti.X807_S14_c4ImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The X807_S15 group repeats the X807_S14 layout. The c1Num and c3Num columns are
        ''' three-character strings, and the c2Imp and c4Imp columns are Decimal amounts with the
        ''' zero-to-null rule.
        ''' </summary>
        Public Property X807_S15_c1Num As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S15_c1NumColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(value As String)
                If (value = "") Then
                    Me(Me.dtX807REEnti.X807_S15_c1NumColumn) = System.Convert.DBNull
                Else
                    ' A string such as "1,5" or "abc" is accepted without conversion, and only its
                    ' first three characters are kept, so "abcd" is stored as "abc".
                    Me(Me.dtX807REEnti.X807_S15_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property

        Public Property X807_S15_c2Imp As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S15_c2ImpColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_S15_c2ImpColumn) = System.Convert.DBNull
                Else
                    ' Like the other Decimal amounts in the row, a value written here is read back
                    ' unchanged unless it was zero. In that case the column is null and the getter
                    ' returns 0.
                    Me(Me.dtX807REEnti.X807_S15_c2ImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-character cut, with "" and Nothing both stored as null.
        ''' </summary>
        Public Property X807_S15_c3Num As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S15_c3NumColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(value As String)
                If (value = "") Then
                    Me(Me.dtX807REEnti.X807_S15_c3NumColumn) = System.Convert.DBNull
                Else
                    ' "" and Nothing both end up as null. A reader cannot tell which of the two
                    ' was written, because the getter returns "" in either case.
                    Me(Me.dtX807REEnti.X807_S15_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Zero is stored as null, so a reader cannot tell a zero amount from one that was never
        ''' set.
        ''' </summary>
        Public Property X807_S15_c4Imp As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S15_c4ImpColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX807REEnti.X807_S15_c4ImpColumn) = System.Convert.DBNull
                Else
                    ' This is the last column set in the row. The write is immediate, so any event
                    ' handler on the table sees the new value as soon as this assignment runs.
                    Me(Me.dtX807REEnti.X807_S15_c4ImpColumn) = value
                End If
            End Set
        End Property

#End Region


    End Class

End Class
