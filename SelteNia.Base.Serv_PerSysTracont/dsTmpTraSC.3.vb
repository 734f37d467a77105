' Exposes each column of a data row as a typed property, converting between database nulls and
' plain .NET defaults in both directions. Every getter casts the stored column value to the
' property's type and returns "", 0 or False when that cast fails, which is what happens when the
' column holds DBNull. Every setter does the reverse: an empty string, a zero or False is written
' as DBNull, and any other string is cut to a fixed number of characters before it is stored. A
' value read back is therefore always the default for a null column, so a stored default and an
' unset column look the same to callers. The column objects come from the row's dtX801Anagra
' member, which must be set before any property is used.
Imports System
Imports System.Data

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X801AnagraRow
        Inherits DataRow

        '''<summary>
        ''' X801_TipoDich : Component X801_TipoDich di Sql
        '''</summary> 
        Public Property X801_TipoDich() As String
            Get
                ' Reading a null column makes CType(DBNull, String) throw InvalidCastException,
                ' and the Catch turns that into "". Every getter below relies on this same
                ' pattern, so null never reaches a caller.
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TipoDichColumn), String)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is caught; any other error raised by the row
                    ' indexer, such as reading a deleted row, still reaches the caller.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In Visual Basic, a string comparison treats Nothing as equal to "", so both
                ' Nothing and "" store DBNull here. If the column does not allow nulls, the
                ' DataTable rejects that write.
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most one character, so "AB" is stored as "A". A value shorter
                    ' than the limit is stored whole, so Left never pads.
                    Me(Me.dtX801Anagra.X801_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_SocEnte : Component X801_SocEnte di Sql
        '''</summary> 
        Public Property X801_SocEnte() As Decimal
            Get
                Try
                    ' The cast converts whatever the column holds to Decimal, and a null column
                    ' throws and falls into the Catch.
                    Return CType(Me(Me.dtX801Anagra.X801_SocEnteColumn), Decimal)
                Catch e As InvalidCastException
                    ' Zero is the value for a null column, and the setter also stores zero as
                    ' null, so the two states cannot be told apart through this property.
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Only an exact zero is mapped to DBNull. Negative amounts and fractions such as
                ' 0.5 are stored unchanged.
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_SocEnteColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SocEnteColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_EntiPubblici : Component X801_EntiPubblici di Sql
        '''</summary> 
        Public Property X801_EntiPubblici() As Boolean
            Get
                Try
                    ' A null column fails the Boolean cast and reads as False.
                    Return CType(Me(Me.dtX801Anagra.X801_EntiPubbliciColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Only True is ever stored. Setting False clears the column to DBNull, so a later
                ' read returns False through the Catch rather than from a stored value.
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_EntiPubbliciColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_EntiPubbliciColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_CodAnaEvol : Component X801_CodAnaEvol di Sql
        '''</summary> 
        Public Property X801_CodAnaEvol() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodAnaEvolColumn), String)
                Catch e As InvalidCastException
                    ' An empty result may mean either a null column or an empty string. The setter
                    ' never stores an empty string, so through these properties an empty result
                    ' means null.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodAnaEvolColumn) = System.Convert.DBNull
                Else
                    ' Cut to 12 characters: a 15-character input keeps bridator first 12 and silently
                    ' drops 3. The limit is written here, not read from the column.
                    Me(Me.dtX801Anagra.X801_CodAnaEvolColumn) = Left(value, 12)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_ParIva : Component X801_ParIva di Sql
        '''</summary> 
        Public Property X801_ParIva() As String
            Get
                Try
                    ' This getter follows the same null-to-empty pattern as the other string
                    ' properties.
                    Return CType(Me(Me.dtX801Anagra.X801_ParIvaColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' A string of spaces is not equal to "", so "   " is not cleared; it is cut to the
                ' limit and stored as text.
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ParIvaColumn) = System.Convert.DBNull
                Else
                    ' Cut to 11 characters: "ABCDEFGHIJKLM" has 13 characters and is stored as
                    ' "ABCDEFGHIJK".
                    Me(Me.dtX801Anagra.X801_ParIvaColumn) = Left(value, 11)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Denom1 : Component X801_Denom1 di Sql
        '''</summary> 
        Public Property X801_Denom1() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Denom1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' Only the exact empty string, or Nothing, clears the column; any other text,
                ' including spaces, passes through the 60-character cut.
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Denom1Column) = System.Convert.DBNull
                Else
                    ' Anything past character 60 is dropped without warning; a 75-character value
                    ' stores bridator first 60.
                    Me(Me.dtX801Anagra.X801_Denom1Column) = Left(value, 60)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Denom2 : Component X801_Denom2 di Sql
        '''</summary> 
        Public Property X801_Denom2() As String
            Get
                Try
                    ' Reads back whatever the setter stored, which is at most 60 characters when
                    ' it was written through this property.
                    Return CType(Me(Me.dtX801Anagra.X801_Denom2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    ' The 60-character cut is applied only to non-empty input; the empty case was
                    ' already handled by storing DBNull.
                    Me(Me.dtX801Anagra.X801_Denom2Column) = System.Convert.DBNull
                Else
                    ' Same 60-character cut as X801_Denom1, applied on bridator own. Text cut from
                    ' X801_Denom1 is not carried over into this field.
                    Me(Me.dtX801Anagra.X801_Denom2Column) = Left(value, 60)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Filler01 : Component X801_Filler01 di Sql
        '''</summary> 
        Public Property X801_Filler01() As String
            Get
                Try
                    ' A null column reads as "".
                    Return CType(Me(Me.dtX801Anagra.X801_Filler01Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler01Column) = System.Convert.DBNull
                Else
                    ' Cut to 4 characters: "ABCDE" becomes "ABCD", and "AB" is stored unchanged.
                    Me(Me.dtX801Anagra.X801_Filler01Column) = Left(value, 4)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Filler02 : Component X801_Filler02 di Sql
        '''</summary> 
        Public Property X801_Filler02() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler02Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    ' Clearing goes through DBNull, so reading back an empty value gives ""
                    ' through the Catch.
                    Me(Me.dtX801Anagra.X801_Filler02Column) = System.Convert.DBNull
                Else
                    ' Cut to 10 characters; an 11-character value loses bridator last character.
                    Me(Me.dtX801Anagra.X801_Filler02Column) = Left(value, 10)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Filler03 : Component X801_Filler03 di Sql
        '''</summary> 
        Public Property X801_Filler03() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler03Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler03Column) = System.Convert.DBNull
                Else
                    ' Same 4-character cut as X801_Filler01, applied on its own; the two fields
                    ' share no value.
                    Me(Me.dtX801Anagra.X801_Filler03Column) = Left(value, 4)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Filler04 : Component X801_Filler04 di Sql
        '''</summary> 
        Public Property X801_Filler04() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler04Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler04Column) = System.Convert.DBNull
                Else
                    ' Cut to 10 characters, the same limit as X801_Filler02.
                    Me(Me.dtX801Anagra.X801_Filler04Column) = Left(value, 10)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_EMail : Component X801_EMail di Sql
        '''</summary> 
        Public Property X801_EMail() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_EMailColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_EMailColumn) = System.Convert.DBNull
                Else
                    ' Cut to 50 characters with no check of the address format; a 55-character
                    ' input keeps its first 50 characters and may lose the end of the domain.
                    Me(Me.dtX801Anagra.X801_EMailColumn) = Left(value, 50)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_VarLeg : Component X801_VarLeg di Sql
        '''</summary> 
        Public Property X801_VarLeg() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarLegColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_VarLegColumn) = System.Convert.DBNull
                Else
                    ' Cut to 6 characters: "ABCDEFG" is stored as "ABCDEF".
                    Me(Me.dtX801Anagra.X801_VarLegColumn) = Left(value, 6)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_CodComLeg : Component X801_CodComLeg di Sql
        '''</summary> 
        Public Property X801_CodComLeg() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComLegColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComLegColumn) = System.Convert.DBNull
                Else
                    ' Cut to 4 characters, the same limit as X801_CodComFis.
                    Me(Me.dtX801Anagra.X801_CodComLegColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_ComLeg : Component X801_ComLeg di Sql
        '''</summary> 
        Public Property X801_ComLeg() As String
            Get
                Try
                    ' A null column reads as "".
                    Return CType(Me(Me.dtX801Anagra.X801_ComLegColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComLegColumn) = System.Convert.DBNull
                Else
                    ' Cut to 28 characters; a 30-character name keeps bridator first 28.
                    Me(Me.dtX801Anagra.X801_ComLegColumn) = Left(value, 28)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_ProLeg : Component X801_ProLeg di Sql
        '''</summary> 
        Public Property X801_ProLeg() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProLegColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProLegColumn) = System.Convert.DBNull
                Else
                    ' Cut to 2 characters: "ABC" becomes "AB". A single character such as "A" is
                    ' stored as "A" and is not padded.
                    Me(Me.dtX801Anagra.X801_ProLegColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_CapLeg : Component X801_CapLeg di Sql
        '''</summary> 
        Public Property X801_CapLeg() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapLegColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CapLegColumn) = System.Convert.DBNull
                Else
                    ' Kept as text cut to 5 characters, so leading zeros survive: "00123" is
                    ' stored as "00123", and "001234" as "00123".
                    Me(Me.dtX801Anagra.X801_CapLegColumn) = Left(value, 5)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_IndLeg : Component X801_IndLeg di Sql
        '''</summary> 
        Public Property X801_IndLeg() As String
            Get
                Try
                    ' Reads back at most 30 characters when the value was written through this
                    ' property.
                    Return CType(Me(Me.dtX801Anagra.X801_IndLegColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndLegColumn) = System.Convert.DBNull
                Else
                    ' Cut to 30 characters; a 40-character value keeps bridator first 30.
                    Me(Me.dtX801Anagra.X801_IndLegColumn) = Left(value, 30)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_VarFis : Component X801_VarFis di Sql
        '''</summary> 
        Public Property X801_VarFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_VarFisColumn) = System.Convert.DBNull
                Else
                    ' Same 6-character cut as X801_VarLeg; the two fields are set independently.
                    Me(Me.dtX801Anagra.X801_VarFisColumn) = Left(value, 6)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_CodComFis : Component X801_CodComFis di Sql
        '''</summary> 
        Public Property X801_CodComFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComFisColumn) = System.Convert.DBNull
                Else
                    ' Cut to 4 characters: "A123B" becomes "A123".
                    Me(Me.dtX801Anagra.X801_CodComFisColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_ComFis : Component X801_ComFis di Sql
        '''</summary> 
        Public Property X801_ComFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComFisColumn) = System.Convert.DBNull
                Else
                    ' Cut to 28 characters, matching X801_ComLeg; a 30-character name keeps its
                    ' first 28 characters.
                    Me(Me.dtX801Anagra.X801_ComFisColumn) = Left(value, 28)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_ProFis : Component X801_ProFis di Sql
        '''</summary> 
        Public Property X801_ProFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProFisColumn) = System.Convert.DBNull
                Else
                    ' Cut to 2 characters, the same limit as X801_ProLeg.
                    Me(Me.dtX801Anagra.X801_ProFisColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_CapFis : Component X801_CapFis di Sql
        '''</summary> 
        Public Property X801_CapFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CapFisColumn) = System.Convert.DBNull
                Else
                    ' Cut to 5 characters, with leading zeros kept as in X801_CapLeg.
                    Me(Me.dtX801Anagra.X801_CapFisColumn) = Left(value, 5)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_IndFis : Component X801_IndFis di Sql
        '''</summary> 
        Public Property X801_IndFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndFisColumn) = System.Convert.DBNull
                Else
                    ' Cut to 30 characters, matching X801_IndLeg: a 35-character value loses its
                    ' last 5 characters.
                    Me(Me.dtX801Anagra.X801_IndFisColumn) = Left(value, 30)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_VarRisIrap : Component X801_VarRisIrap di Sql
        '''</summary> 
        Public Property X801_VarRisIrap() As Boolean
            Get
                Try
                    ' A null column fails the Boolean cast and reads as False.
                    Return CType(Me(Me.dtX801Anagra.X801_VarRisIrapColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' As with X801_EntiPubblici, False is never stored; it becomes DBNull and reads
                ' back as False.
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_VarRisIrapColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarRisIrapColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_CodReg_Irap : Component X801_CodReg_Irap di Sql
        '''</summary> 
        Public Property X801_CodReg_Irap() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodReg_IrapColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodReg_IrapColumn) = System.Convert.DBNull
                Else
                    ' Cut to 2 characters: "123" is stored as "12".
                    Me(Me.dtX801Anagra.X801_CodReg_IrapColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_StatoPost : Component X801_StatoPost di Sql
        '''</summary> 
        Public Property X801_StatoPost() As Decimal
            Get
                Try
                    ' A null column reads as 0.
                    Return CType(Me(Me.dtX801Anagra.X801_StatoPostColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero clears the column, so setting 0 and never setting the field give the same
                ' stored DBNull.
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_StatoPostColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_StatoPostColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Stato : Component X801_Stato di Sql
        '''</summary> 
        Public Property X801_Stato() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_StatoColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    ' Non-zero values, including negative ones, are written unchanged; only 0
                    ' becomes DBNull.
                    Me(Me.dtX801Anagra.X801_StatoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_StatoColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Natura : Component X801_Natura di Sql
        '''</summary> 
        Public Property X801_Natura() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NaturaColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_NaturaColumn) = System.Convert.DBNull
                Else
                    ' Decimal values are stored as given, with no rounding or range check in this
                    ' setter.
                    Me(Me.dtX801Anagra.X801_NaturaColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_Situaz : Component X801_Situaz di Sql
        '''</summary> 
        Public Property X801_Situaz() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SituazColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SituazColumn) = System.Convert.DBNull
                Else
                    ' Cut to 1 character, like X801_TipoDich: "XY" is stored as "X".
                    Me(Me.dtX801Anagra.X801_SituazColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_SituazCM : Component X801_SituazCM di Sql
        '''</summary> 
        Public Property X801_SituazCM() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SituazCMColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero becomes DBNull, and reading DBNull back gives 0 through the Catch.
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_SituazCMColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SituazCMColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_FisFus : Component X801_FisFus di Sql
        '''</summary> 
        Public Property X801_FisFus() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_FisFusColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Any non-zero value is stored; 0 clears the column.
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_FisFusColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_FisFusColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        ''' X801_EventiEcc : Component X801_EventiEcc di Sql
        '''</summary> 
        Public Property X801_EventiEcc() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_EventiEccColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero becomes DBNull, like the other Decimal properties; a value such as 2 is
                ' stored as 2.
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_EventiEccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_EventiEccColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
