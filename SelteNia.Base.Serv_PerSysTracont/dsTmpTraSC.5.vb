' Typed get/set accessors for one row of the X801Anagra table, made of two mostly parallel blocks
' of person fields suffixed Inc3 and Inc4, four filler columns and one Boolean. Every property
' reads and writes the row's default indexer with a column object taken from dtX801Anagra, so
' those columns must exist before any accessor is used. Getters turn a database null into the
' type's default value by catching the InvalidCastException that CType raises on DBNull. Setters
' write that same default back as DBNull, so defaults and nulls round-trip as one another. String
' setters cut their input to a fixed width with Left before storing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X801AnagraRow
        Inherits DataRow

        ''' <summary>
        ''' The cell is addressed by a column object rather than a name or index, so the read and
        ''' the write both go to the column that dtX801Anagra exposes for this field. Every property
        ''' below follows this same get/set shape.
        ''' </summary>
        Public Property X801_CognomeInc3() As String
            Get
                ' A null cell holds DBNull, and CType from DBNull to String raises
                ' InvalidCastException, so the catch turns a null into "". Only that exception is
                ' caught, so any other error from the indexer reaches the caller.
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In Visual Basic, Nothing compared with "" is True, so both an empty string and
                ' Nothing clear the cell to DBNull instead of storing a zero-length string. The
                ' getter then returns "" for either one.
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CognomeInc3Column) = System.Convert.DBNull
                Else
                    ' Left returns shorter values whole and keeps only the first 38 characters of
                    ' longer ones. A 45-character surname is stored as bridator first 38, with no error
                    ' raised.
                    Me(Me.dtX801Anagra.X801_CognomeInc3Column) = Left(Value, 38)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Uses the same null handling as the Inc3 surname property, but with a width of 20
        ''' characters instead of 38.
        ''' </summary>
        Public Property X801_NomeInc3() As String
            Get
                Try
                    ' A null first name reads back as "", so a caller cannot tell a cleared value
                    ' from one that was never set.
                    Return CType(Me(Me.dtX801Anagra.X801_NomeInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' A blank first name is never stored as an empty string, so a filter on null
                ' columns also catches names set to "".
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_NomeInc3Column) = System.Convert.DBNull
                Else
                    ' Cut to 20 characters. A 25-character first name loses bridator last 5.
                    Me(Me.dtX801Anagra.X801_NomeInc3Column) = Left(Value, 20)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Holds at most one character, with the same DBNull mapping for empty input.
        ''' </summary>
        Public Property X801_SessoInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SessoInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_SessoInc3Column) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, so "MX" is stored as "M". Any non-empty
                    ' text is accepted, because nothing checks which character is passed in.
                    Me(Me.dtX801Anagra.X801_SessoInc3Column) = Left(Value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the string properties, a date is stored whole, without truncation or range
        ''' checks.
        ''' </summary>
        Public Property X801_DatNasInc3() As Date
            Get
                Try
                    ' CType from DBNull to Date raises InvalidCastException, so a null cell reads
                    ' as New Date(0). That value is zero ticks, the minimum DateTime.
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasInc3Column), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' New Date(0) is the "no date" marker in both directions: assigning it writes
                ' DBNull, and reading DBNull returns it. A genuine date equal to the DateTime
                ' minimum therefore cannot be kept in the column.
                If Value = New Date(0) Then
                    Me(Me.dtX801Anagra.X801_DatNasInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasInc3Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Code field limited to 4 characters.
        ''' </summary>
        Public Property X801_CodComNasInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComNasInc3Column) = System.Convert.DBNull
                Else
                    ' "A1234" is stored as "A123". A value of 4 characters or fewer is stored
                    ' unchanged.
                    Me(Me.dtX801Anagra.X801_CodComNasInc3Column) = Left(Value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Text field limited to 28 characters. It shares that width with ComResInc3 and with both
        ''' Inc4 counterparts.
        ''' </summary>
        Public Property X801_ComNasInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ComNasInc3Column) = System.Convert.DBNull
                Else
                    ' Input of 30 characters loses its last 2. Input of 28 or fewer is stored as
                    ' given.
                    Me(Me.dtX801Anagra.X801_ComNasInc3Column) = Left(Value, 28)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Two-character field. A one-character value is stored as is, with no padding.
        ''' </summary>
        Public Property X801_ProNasInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ProNasInc3Column) = System.Convert.DBNull
                Else
                    ' "ABC" is stored as "AB".
                    Me(Me.dtX801Anagra.X801_ProNasInc3Column) = Left(Value, 2)
                End If
            End Set
        End Property

        ''' <summary>
        ''' A decimal field whose null marker is zero instead of an empty string.
        ''' </summary>
        Public Property X801_TipoSoggInc3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggInc3Column), Decimal)
                Catch e As InvalidCastException
                    ' A null cell reads as 0, because CType from DBNull to Decimal raises
                    ' InvalidCastException.
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is the null marker, so assigning 0 clears the cell and a stored zero is
                ' never written. Reading back still yields 0, but a caller cannot tell zero from
                ' null. Non-zero values, including negatives and fractions, are written unchanged.
                If Value = CType(0, Decimal) Then
                    Me(Me.dtX801Anagra.X801_TipoSoggInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSoggInc3Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Residence code with the same 4-character limit as CodComNasInc3.
        ''' </summary>
        Public Property X801_CodComResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComResInc3Column) = System.Convert.DBNull
                Else
                    ' "B12345" is stored as "B123".
                    Me(Me.dtX801Anagra.X801_CodComResInc3Column) = Left(Value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Residence text, cut to 28 characters like ComNasInc3.
        ''' </summary>
        Public Property X801_ComResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComResInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ComResInc3Column) = System.Convert.DBNull
                Else
                    ' A 35-character value keeps its first 28 characters and drops the remaining 7
                    ' without raising an error.
                    Me(Me.dtX801Anagra.X801_ComResInc3Column) = Left(Value, 28)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Two-character residence field, matching ProNasInc3.
        ''' </summary>
        Public Property X801_ProResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProResInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ProResInc3Column) = System.Convert.DBNull
                Else
                    ' Empty input becomes DBNull. Anything longer than 2 characters keeps only its
                    ' first 2.
                    Me(Me.dtX801Anagra.X801_ProResInc3Column) = Left(Value, 2)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String, so leading zeros survive. "00123" is stored as "00123", not 123.
        ''' </summary>
        Public Property X801_CapResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapResInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CapResInc3Column) = System.Convert.DBNull
                Else
                    ' Limited to 5 characters, so "001234" is stored as "00123".
                    Me(Me.dtX801Anagra.X801_CapResInc3Column) = Left(Value, 5)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Longest text field in the Inc3 block, at 30 characters.
        ''' </summary>
        Public Property X801_IndResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndResInc3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_IndResInc3Column) = System.Convert.DBNull
                Else
                    ' A 40-character value is cut to its first 30 characters.
                    Me(Me.dtX801Anagra.X801_IndResInc3Column) = Left(Value, 30)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Filler column with the same DBNull mapping as the data fields. Its 4-character width
        ''' matches Filler13.
        ''' </summary>
        Public Property X801_Filler11() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler11Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler11Column) = System.Convert.DBNull
                Else
                    ' "ABCDE" is stored as "ABCD".
                    Me(Me.dtX801Anagra.X801_Filler11Column) = Left(Value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' 10-character filler, matching Filler14.
        ''' </summary>
        Public Property X801_Filler12() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler12Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler12Column) = System.Convert.DBNull
                Else
                    ' A 12-character value loses its last 2 characters.
                    Me(Me.dtX801Anagra.X801_Filler12Column) = Left(Value, 10)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The only Boolean property. Its null marker is False.
        ''' </summary>
        Public Property X801_VarResI4() As Boolean
            Get
                Try
                    ' CType from DBNull to Boolean raises InvalidCastException, so a null cell
                    ' reads as False.
                    Return CType(Me(Me.dtX801Anagra.X801_VarResI4Column), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False is written as DBNull, so this setter only ever puts True or null into the
                ' column. A cell that already holds False from another source also reads as False,
                ' so the getter cannot tell the two apart.
                If Value = False Then
                    Me(Me.dtX801Anagra.X801_VarResI4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarResI4Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This Inc4 field has no Inc3 counterpart in this class. It is limited to 16 characters.
        ''' </summary>
        Public Property X801_CodFisInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodFisInc4Column) = System.Convert.DBNull
                Else
                    ' A 20-character value is stored as its first 16 characters.
                    Me(Me.dtX801Anagra.X801_CodFisInc4Column) = Left(Value, 16)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Inc4 block uses the same widths and null mapping as the Inc3 block, starting with 38
        ''' characters here.
        ''' </summary>
        Public Property X801_CognomeInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CognomeInc4Column) = System.Convert.DBNull
                Else
                    ' A 45-character value keeps its first 38 characters.
                    Me(Me.dtX801Anagra.X801_CognomeInc4Column) = Left(Value, 38)
                End If
            End Set
        End Property

        ''' <summary>
        ''' 20-character limit, matching NomeInc3.
        ''' </summary>
        Public Property X801_NomeInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NomeInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_NomeInc4Column) = System.Convert.DBNull
                Else
                    ' A 25-character value keeps its first 20 characters.
                    Me(Me.dtX801Anagra.X801_NomeInc4Column) = Left(Value, 20)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Keeps a single character, as SessoInc3 does.
        ''' </summary>
        Public Property X801_SessoInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SessoInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_SessoInc4Column) = System.Convert.DBNull
                Else
                    ' "FX" is stored as "F". The value itself is not checked.
                    Me(Me.dtX801Anagra.X801_SessoInc4Column) = Left(Value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Uses the same New Date(0) marker as DatNasInc3.
        ''' </summary>
        Public Property X801_DatNasInc4() As Date
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasInc4Column), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Assigning the minimum DateTime clears the cell. Any other date is written
                ' unchanged.
                If Value = New Date(0) Then
                    Me(Me.dtX801Anagra.X801_DatNasInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasInc4Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 4-character code, mirroring CodComNasInc3.
        ''' </summary>
        Public Property X801_CodComNasInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComNasInc4Column) = System.Convert.DBNull
                Else
                    ' "C9876" is stored as "C987".
                    Me(Me.dtX801Anagra.X801_CodComNasInc4Column) = Left(Value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' 28-character text, mirroring ComNasInc3.
        ''' </summary>
        Public Property X801_ComNasInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ComNasInc4Column) = System.Convert.DBNull
                Else
                    ' Extra characters beyond 28 are dropped without raising an error.
                    Me(Me.dtX801Anagra.X801_ComNasInc4Column) = Left(Value, 28)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Two-character field, mirroring ProNasInc3.
        ''' </summary>
        Public Property X801_ProNasInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ProNasInc4Column) = System.Convert.DBNull
                Else
                    ' "XYZ" is stored as "XY".
                    Me(Me.dtX801Anagra.X801_ProNasInc4Column) = Left(Value, 2)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal with 0 as its null marker, like TipoSoggInc3.
        ''' </summary>
        Public Property X801_TipoSoggInc4() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggInc4Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning 0 stores DBNull. 1.5 or -2 are written as given.
                If Value = CType(0, Decimal) Then
                    Me(Me.dtX801Anagra.X801_TipoSoggInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSoggInc4Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 4-character residence code, mirroring CodComResInc3.
        ''' </summary>
        Public Property X801_CodComResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComResInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComResInc4Column) = Left(Value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' 28-character residence text, mirroring ComResInc3.
        ''' </summary>
        Public Property X801_ComResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComResInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ComResInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComResInc4Column) = Left(Value, 28)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Two-character residence field, mirroring ProResInc3.
        ''' </summary>
        Public Property X801_ProResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProResInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ProResInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProResInc4Column) = Left(Value, 2)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String, so leading zeros are preserved.
        ''' </summary>
        Public Property X801_CapResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapResInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CapResInc4Column) = System.Convert.DBNull
                Else
                    ' "123456" is stored as "12345".
                    Me(Me.dtX801Anagra.X801_CapResInc4Column) = Left(Value, 5)
                End If
            End Set
        End Property

        ''' <summary>
        ''' 30-character limit, mirroring IndResInc3.
        ''' </summary>
        Public Property X801_IndResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndResInc4Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_IndResInc4Column) = System.Convert.DBNull
                Else
                    ' A 40-character value keeps its first 30 characters.
                    Me(Me.dtX801Anagra.X801_IndResInc4Column) = Left(Value, 30)
                End If
            End Set
        End Property

        ''' <summary>
        ''' 4-character filler for the Inc4 block, matching Filler11.
        ''' </summary>
        Public Property X801_Filler13() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler13Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler13Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler13Column) = Left(Value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' 10-character filler, matching Filler12. Like every setter here, empty input becomes
        ''' DBNull.
        ''' </summary>
        Public Property X801_Filler14() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler14Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler14Column) = System.Convert.DBNull
                Else
                    ' "ABCDEFGHIJKL" is stored as "ABCDEFGHIJ".
                    Me(Me.dtX801Anagra.X801_Filler14Column) = Left(Value, 10)
                End If
            End Set
        End Property

    End Class

End Class
