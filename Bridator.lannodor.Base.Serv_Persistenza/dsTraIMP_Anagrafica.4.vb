Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase


    Partial Public Class _IMP_001Row
        Inherits DataRowBase

        '''<summary>
        '''Represents the value of row element "CorrIntParz770" in column "CorrIntParz770".
        '''</summary>
        Public Property CorrIntParz770() As String
            Get
                ' The indexer returns the current version of the cell, which is DBNull.Value
                ' when the cell is empty. Turning that into a String is left to
                ' GetFieldString, which also receives the column name.
                Return Me.GetFieldString(Me(Me.dtIMP_001.CorrIntParz770Column), Me.dtIMP_001.CorrIntParz770Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current value is read first and passed to SetField along with the new
                ' one. Setting a property on a deleted row therefore throws
                ' DeletedRowInaccessibleException, just as reading it does.
                Me.SetField(Me(Me.dtIMP_001.CorrIntParz770Column), value, Me.dtIMP_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "TipoDichIrap" in column "TipoDichIrap".
        '''</summary>
        Public Property TipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.TipoDichIrapColumn), Me.dtIMP_001.TipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The column is a Short, so values run from -32768 to 32767. A caller
                ' converting a larger number, such as 40000, gets an OverflowException at the
                ' conversion, before this setter is reached.
                Me.SetField(Me(Me.dtIMP_001.TipoDichIrapColumn), value, Me.dtIMP_001.TipoDichIrapColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "TipoDichCNM" in column "TipoDichCNM".
        '''</summary>
        Public Property TipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.TipoDichCNMColumn), Me.dtIMP_001.TipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.TipoDichCNMColumn), value, Me.dtIMP_001.TipoDichCNMColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "IniPer" in column "IniPer".
        '''</summary>
        Public Property IniPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.IniPerColumn), Me.dtIMP_001.IniPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The period bounds are kept as text, and the setter does not parse them.
                ' Nothing here checks that IniPer comes before FinPer or that either one is a
                ' valid date.
                Me.SetField(Me(Me.dtIMP_001.IniPerColumn), value, Me.dtIMP_001.IniPerColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "FinPer" in column "FinPer".
        '''</summary>
        Public Property FinPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.FinPerColumn), Me.dtIMP_001.FinPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing FinPer does not touch IniPer. The two bounds are set and stored
                ' independently.
                Me.SetField(Me(Me.dtIMP_001.FinPerColumn), value, Me.dtIMP_001.FinPerColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "Simulazione" in column "Simulazione".
        '''</summary>
        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.SimulazioneColumn), Me.dtIMP_001.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.SimulazioneColumn), value, Me.dtIMP_001.SimulazioneColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "PrgTipoDichCNM" in column "PrgTipoDichCNM".
        '''</summary>
        Public Property PrgTipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.PrgTipoDichCNMColumn), Me.dtIMP_001.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Each setter writes a single column. TipoDichCNM and PrgTipoDichCNM are never
                ' updated together here, so the caller sets both.
                Me.SetField(Me(Me.dtIMP_001.PrgTipoDichCNMColumn), value, Me.dtIMP_001.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "FisDiv" in column "FisDiv".
        '''</summary>
        Public Property FisDiv() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.FisDivColumn), Me.dtIMP_001.FisDivColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Stored as a Short like the other flag columns, with the same range limit.
                Me.SetField(Me(Me.dtIMP_001.FisDivColumn), value, Me.dtIMP_001.FisDivColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "CodFis" in column "CodFis".
        '''</summary>
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CodFisColumn), Me.dtIMP_001.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The tax code is stored as text exactly as passed. Any case or length rule
                ' lies outside this setter.
                Me.SetField(Me(Me.dtIMP_001.CodFisColumn), value, Me.dtIMP_001.CodFisColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "ParIva" in column "ParIva".
        '''</summary>
        Public Property ParIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.ParIvaColumn), Me.dtIMP_001.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Kept as String, so leading zeros survive. For example, "0123" stays four
                ' characters, where a numeric column would store 123.
                Me.SetField(Me(Me.dtIMP_001.ParIvaColumn), value, Me.dtIMP_001.ParIvaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "Telefono" in column "Telefono".
        '''</summary>
        Public Property Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.TelefonoColumn), Me.dtIMP_001.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.TelefonoColumn), value, Me.dtIMP_001.TelefonoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "Fax" in column "Fax".
        '''</summary>
        Public Property Fax() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.FaxColumn), Me.dtIMP_001.FaxColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.FaxColumn), value, Me.dtIMP_001.FaxColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "NumRegImp" in column "NumRegImp".
        '''</summary>
        Public Property NumRegImp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.NumRegImpColumn), Me.dtIMP_001.NumRegImpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.NumRegImpColumn), value, Me.dtIMP_001.NumRegImpColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "AliIres" in column "AliIres".
        '''</summary>
        Public Property AliIres() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.AliIresColumn), Me.dtIMP_001.AliIresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A Short holds whole numbers only. A fractional rate converted with CShort is
                ' rounded to even, so 24.5 becomes 24 and 25.5 becomes 26, before it is
                ' stored.
                Me.SetField(Me(Me.dtIMP_001.AliIresColumn), value, Me.dtIMP_001.AliIresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "AliIrap" in column "AliIrap".
        '''</summary>
        Public Property AliIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.AliIrapColumn), Me.dtIMP_001.AliIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same whole-number rule as AliIres. Any scaling of a fractional rate has to
                ' happen before the value is set.
                Me.SetField(Me(Me.dtIMP_001.AliIrapColumn), value, Me.dtIMP_001.AliIrapColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "Cognome" in column "Cognome".
        '''</summary>
        Public Property Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CognomeColumn), Me.dtIMP_001.CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.CognomeColumn), value, Me.dtIMP_001.CognomeColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "Nome" in column "Nome".
        '''</summary>
        Public Property Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.NomeColumn), Me.dtIMP_001.NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.NomeColumn), value, Me.dtIMP_001.NomeColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "Cittad" in column "Cittad".
        '''</summary>
        Public Property Cittad() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CittadColumn), Me.dtIMP_001.CittadColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.CittadColumn), value, Me.dtIMP_001.CittadColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "DatNas" in column "DatNas".
        '''</summary>
        Public Property DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.DatNasColumn), Me.dtIMP_001.DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The birth date is stored as the string given. No date parsing or format
                ' check happens in this property.
                Me.SetField(Me(Me.dtIMP_001.DatNasColumn), value, Me.dtIMP_001.DatNasColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "Sesso" in column "Sesso".
        '''</summary>
        Public Property Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.SessoColumn), Me.dtIMP_001.SessoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.SessoColumn), value, Me.dtIMP_001.SessoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "CodComNas" in column "CodComNas".
        '''</summary>
        Public Property CodComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CodComNasColumn), Me.dtIMP_001.CodComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.CodComNasColumn), value, Me.dtIMP_001.CodComNasColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "ComNas" in column "ComNas".
        '''</summary>
        Public Property ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.ComNasColumn), Me.dtIMP_001.ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.ComNasColumn), value, Me.dtIMP_001.ComNasColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "ProNas" in column "ProNas".
        '''</summary>
        Public Property ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.ProNasColumn), Me.dtIMP_001.ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.ProNasColumn), value, Me.dtIMP_001.ProNasColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "Sigla" in column "Sigla".
        '''</summary>
        Public Property Sigla() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.SiglaColumn), Me.dtIMP_001.SiglaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.SiglaColumn), value, Me.dtIMP_001.SiglaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "StaEst" in column "StaEst".
        '''</summary>
        Public Property StaEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.StaEstColumn), Me.dtIMP_001.StaEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.StaEstColumn), value, Me.dtIMP_001.StaEstColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "CodEst" in column "CodEst".
        '''</summary>
        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CodEstColumn), Me.dtIMP_001.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.CodEstColumn), value, Me.dtIMP_001.CodEstColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "FisEst" in column "FisEst".
        '''</summary>
        Public Property FisEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.FisEstColumn), Me.dtIMP_001.FisEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The foreign fields StaEst, CodEst and FisEst are set one at a time. Nothing
                ' here requires them to be filled together.
                Me.SetField(Me(Me.dtIMP_001.FisEstColumn), value, Me.dtIMP_001.FisEstColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of row element "RagSoc" in column "RagSoc".
        '''</summary>
        Public Property RagSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.RagSocColumn), Me.dtIMP_001.RagSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' RagSoc, Cognome and Nome are separate columns. Setting one never clears the
                ' others, so a row can hold both a person's name and a company name.
                Me.SetField(Me(Me.dtIMP_001.RagSocColumn), value, Me.dtIMP_001.RagSocColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
