' Exposes each column of a BIL_088 row as a typed property, so callers read and write fields by
' name instead of indexing the row with column objects. Each getter reads the raw cell with
' Me(column) and hands it, with the column name, to a typed helper (GetFieldString, GetFieldShort
' or GetFieldlong), and each setter passes the current cell, the new value and the column name to
' SetField. Every property depends on dtBIL_088 resolving to the table that defines these columns.
' Long fields also get a read-only overload taking bolNegative, which is forwarded to
' GetFieldlong, while the plain getter forwards False. Option Strict Off lets Object cells and
' helper results convert implicitly, so type mismatches surface only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

#Region " Classi fortemente tipizzate "

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        #Region " Propriet?-Metodi  "

        '''<Summary>
        '''Tracciato: BIL_088, Campo: NewPerImpoXBRL
        '''
        '''</Summary>
        Public Property NewPerImpoXBRL() As String
            Get
                ' Nothing is cached: each read fetches the cell again and converts it through the
                ' helper, so a change made directly on the row is seen on the next read.
                Return Me.GetFieldString(Me(dtBIL_088.NewPerImpoXBRLColumn), dtBIL_088.NewPerImpoXBRLColumn.ColumnName)
            End Get
            Set(Value As String)
                ' SetField receives the cell's current value as its first argument and the new
                ' value as its second, so it has both the old and the new content of the column.
                Me.SetField(Me(dtBIL_088.NewPerImpoXBRLColumn), Value, dtBIL_088.NewPerImpoXBRLColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: NewPerImpoXBRL_Cons
        '''
        '''</Summary>
        Public Property NewPerImpoXBRL_Cons() As String
            Get
                ' This column is distinct from NewPerImpoXBRL, so the two values are read and
                ' written independently.
                Return Me.GetFieldString(Me(dtBIL_088.NewPerImpoXBRL_ConsColumn), dtBIL_088.NewPerImpoXBRL_ConsColumn.ColumnName)
            End Get
            Set(Value As String)
                ' Writing this property leaves NewPerImpoXBRL unchanged.
                Me.SetField(Me(dtBIL_088.NewPerImpoXBRL_ConsColumn), Value, dtBIL_088.NewPerImpoXBRL_ConsColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: Var_DataImp
        '''
        '''</Summary>
        Public Property Var_DataImp() As String
            Get
                ' The value is held as a String rather than a date type, and this property does no
                ' parsing or format check of its own, so callers decide the format.
                Return Me.GetFieldString(Me(dtBIL_088.Var_DataImpColumn), dtBIL_088.Var_DataImpColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.Var_DataImpColumn), Value, dtBIL_088.Var_DataImpColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: Var_OraImp
        '''
        '''</Summary>
        Public Property Var_OraImp() As String
            Get
                ' Like Var_DataImp, this is kept as plain text with no time parsing, so the date
                ' and time parts are stored separately.
                Return Me.GetFieldString(Me(dtBIL_088.Var_OraImpColumn), dtBIL_088.Var_OraImpColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.Var_OraImpColumn), Value, dtBIL_088.Var_OraImpColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: TraCont
        '''
        '''</Summary>
        Public Property TraCont() As String
            Get
                ' TraCont has its own column, separate from the ChkLst_TraCont flags that follow.
                Return Me.GetFieldString(Me(dtBIL_088.TraContColumn), dtBIL_088.TraContColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.TraContColumn), Value, dtBIL_088.TraContColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: ChkLst_TraContYes
        '''
        '''</Summary>
        Public Property ChkLst_TraContYes() As String
            Get
                ' ChkLst_TraContYes, ChkLst_TraContNo and ChkLst_TraContUnNec are three separate
                ' String columns, and nothing here keeps them mutually exclusive.
                Return Me.GetFieldString(Me(dtBIL_088.ChkLst_TraContYesColumn), dtBIL_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set(Value As String)
                ' Setting this flag leaves the No and UnNec columns as they were, so a caller
                ' switching the answer must clear the others itself.
                Me.SetField(Me(dtBIL_088.ChkLst_TraContYesColumn), Value, dtBIL_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: ChkLst_TraContNo
        '''
        '''</Summary>
        Public Property ChkLst_TraContNo() As String
            Get
                ' Read independently of the Yes and UnNec columns, so more than one of the three
                ' can hold a value at the same time.
                Return Me.GetFieldString(Me(dtBIL_088.ChkLst_TraContNoColumn), dtBIL_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.ChkLst_TraContNoColumn), Value, dtBIL_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: ChkLst_TraContUnNec
        '''
        '''</Summary>
        Public Property ChkLst_TraContUnNec() As String
            Get
                ' Third member of the TraCont group, with the same independent storage as its
                ' siblings.
                Return Me.GetFieldString(Me(dtBIL_088.ChkLst_TraContUnNecColumn), dtBIL_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.ChkLst_TraContUnNecColumn), Value, dtBIL_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: ChkLst_TraImpYes
        '''
        '''</Summary>
        Public Property ChkLst_TraImpYes() As String
            Get
                ' ChkLst_TraImpYes, ChkLst_TraImpNo and ChkLst_TraImpUnNec form a second group
                ' built the same way as the TraCont flags, with no cross-check between them.
                Return Me.GetFieldString(Me(dtBIL_088.ChkLst_TraImpYesColumn), dtBIL_088.ChkLst_TraImpYesColumn.ColumnName)
            End Get
            Set(Value As String)
                ' Writing here does not touch the TraCont group, since every flag maps to its own
                ' column.
                Me.SetField(Me(dtBIL_088.ChkLst_TraImpYesColumn), Value, dtBIL_088.ChkLst_TraImpYesColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: ChkLst_TraImpNo
        '''
        '''</Summary>
        Public Property ChkLst_TraImpNo() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.ChkLst_TraImpNoColumn), dtBIL_088.ChkLst_TraImpNoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.ChkLst_TraImpNoColumn), Value, dtBIL_088.ChkLst_TraImpNoColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: ChkLst_TraImpUnNec
        '''
        '''</Summary>
        Public Property ChkLst_TraImpUnNec() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.ChkLst_TraImpUnNecColumn), dtBIL_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.ChkLst_TraImpUnNecColumn), Value, dtBIL_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: BilValutaWGen
        '''
        '''</Summary>
        Public Property BilValutaWGen() As String
            Get
                ' BilValutaWGen and BilValutaWGenCon use different columns, so the two values can
                ' differ.
                Return Me.GetFieldString(Me(dtBIL_088.BilValutaWGenColumn), dtBIL_088.BilValutaWGenColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.BilValutaWGenColumn), Value, dtBIL_088.BilValutaWGenColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: MailBilValuta
        '''
        '''</Summary>
        Public Property MailBilValuta() As String
            Get
                ' MailBilValuta and MailBilValutaCon are stored separately, and this property
                ' performs no format check on the text.
                Return Me.GetFieldString(Me(dtBIL_088.MailBilValutaColumn), dtBIL_088.MailBilValutaColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.MailBilValutaColumn), Value, dtBIL_088.MailBilValutaColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: BilValutaWGenCon
        '''
        '''</Summary>
        Public Property BilValutaWGenCon() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.BilValutaWGenConColumn), dtBIL_088.BilValutaWGenConColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.BilValutaWGenConColumn), Value, dtBIL_088.BilValutaWGenConColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: MailBilValutaCon
        '''
        '''</Summary>
        Public Property MailBilValutaCon() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.MailBilValutaConColumn), dtBIL_088.MailBilValutaConColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.MailBilValutaConColumn), Value, dtBIL_088.MailBilValutaConColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: LinguaStp
        '''
        '''</Summary>
        Public Property LinguaStp() As Short
            Get
                ' GetFieldShort yields a Short, so the stored value must fit in -32768 to 32767.
                Return Me.GetFieldShort(Me(dtBIL_088.LinguaStpColumn), dtBIL_088.LinguaStpColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' With Option Strict Off, a caller may assign an Integer here; 40000 compiles but
                ' raises an OverflowException at run time, because it exceeds the Short range.
                Me.SetField(Me(dtBIL_088.LinguaStpColumn), Value, dtBIL_088.LinguaStpColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: CodiceValutaStp
        '''
        '''</Summary>
        Public Property CodiceValutaStp() As String
            Get
                ' CodiceValutaStp is a String column of its own, separate from CodiceValutaStpCon.
                Return Me.GetFieldString(Me(dtBIL_088.CodiceValutaStpColumn), dtBIL_088.CodiceValutaStpColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.CodiceValutaStpColumn), Value, dtBIL_088.CodiceValutaStpColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: LinguaStpCon
        '''
        '''</Summary>
        Public Property LinguaStpCon() As Short
            Get
                ' Read as Short like LinguaStp, but stored in bridator own column; the two print
                ' languages are not linked.
                Return Me.GetFieldShort(Me(dtBIL_088.LinguaStpConColumn), dtBIL_088.LinguaStpConColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' Accepts only a Short, so the same range limit as LinguaStp applies on write.
                Me.SetField(Me(dtBIL_088.LinguaStpConColumn), Value, dtBIL_088.LinguaStpConColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: CodiceValutaStpCon
        '''
        '''</Summary>
        Public Property CodiceValutaStpCon() As String
            Get
                ' Read from its own column, so changing CodiceValutaStp does not alter this value.
                Return Me.GetFieldString(Me(dtBIL_088.CodiceValutaStpConColumn), dtBIL_088.CodiceValutaStpConColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.CodiceValutaStpConColumn), Value, dtBIL_088.CodiceValutaStpConColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: RiservaConvCon
        '''
        '''</Summary>
        Public Overloads Property RiservaConvCon() As Long
            Get
                ' Passing False makes this getter return the same result as RiservaConvCon(False).
                Return (Me.GetFieldlong(Me(dtBIL_088.RiservaConvConColumn), dtBIL_088.RiservaConvConColumn.ColumnName, False))
            End Get
            Set(Value As Long)
                ' Under Option Strict Off a Double converts to Long with round-half-to-even, so
                ' 2.5 is stored as 2 and 3.5 as 4.
                Me.SetField(Me(dtBIL_088.RiservaConvConColumn), Value, dtBIL_088.RiservaConvConColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both RiservaConvCon declarations carry Overloads; Visual Basic requires the modifier on
        ''' all overloads of a name once it is on one, so a new overload must carry it too.
        ''' </summary>
        Public Overloads ReadOnly Property RiservaConvCon(bolNegative As Boolean) As Long
            Get
                ' This overload is read-only, so bridator flag affects only how the stored value is
                ' returned. Writes always go through the parameterless property.
                Return (Me.GetFieldlong(Me(dtBIL_088.RiservaConvConColumn), dtBIL_088.RiservaConvConColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: DifferenzaConv
        '''
        '''</Summary>
        Public Property DifferenzaConv() As Long
            Get
                ' Same pattern as RiservaConvCon: the plain getter forwards False to GetFieldlong.
                Return (Me.GetFieldlong(Me(dtBIL_088.DifferenzaConvColumn), dtBIL_088.DifferenzaConvColumn.ColumnName, False))
            End Get
            Set(Value As Long)
                ' The Long setter has no bolNegative counterpart, so the value is written as given
                ' whichever getter later reads it.
                Me.SetField(Me(dtBIL_088.DifferenzaConvColumn), Value, dtBIL_088.DifferenzaConvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no Overloads modifier, and neither does bridator sibling, which keeps
        ''' the pair consistent under the all-or-none rule.
        ''' </summary>
        Public ReadOnly Property DifferenzaConv(bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight to GetFieldlong; with False this returns what
                ' the plain getter returns.
                Return (Me.GetFieldlong(Me(dtBIL_088.DifferenzaConvColumn), dtBIL_088.DifferenzaConvColumn.ColumnName, bolNegative))
            End Get
        End Property


        '''<Summary>
        '''Tracciato: BIL_088, Campo: UtilePerditaIMP
        '''
        '''</Summary>
        Public Property UtilePerditaIMP() As Long
            Get
                ' UtilePerditaIMP follows the same pairing as DifferenzaConv, with a read-write
                ' property and a read-only overload on the same column.
                Return (Me.GetFieldlong(Me(dtBIL_088.UtilePerditaIMPColumn), dtBIL_088.UtilePerditaIMPColumn.ColumnName, False))
            End Get
            Set(Value As Long)
                ' Writes reach the column only through this setter, because the overload taking
                ' bolNegative has no Set.
                Me.SetField(Me(dtBIL_088.UtilePerditaIMPColumn), Value, dtBIL_088.UtilePerditaIMPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like DifferenzaConv, neither UtilePerditaIMP declaration uses Overloads; adding the
        ''' modifier to one would require adding it to the other.
        ''' </summary>
        Public ReadOnly Property UtilePerditaIMP(bolNegative As Boolean) As Long
            Get
                ' Reads the same column as the plain getter and forwards the caller's flag to
                ' GetFieldlong.
                Return (Me.GetFieldlong(Me(dtBIL_088.UtilePerditaIMPColumn), dtBIL_088.UtilePerditaIMPColumn.ColumnName, bolNegative))
            End Get
        End Property


        '''<Summary>
        '''Tracciato: BIL_088, Campo: MancataQuadratura
        '''
        '''</Summary>
        Public Property MancataQuadratura() As String
            Get
                ' MancataQuadratura is kept as a String, and no value in this row is used to
                ' derive or check it.
                Return Me.GetFieldString(Me(dtBIL_088.MancataQuadraturaColumn), dtBIL_088.MancataQuadraturaColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.MancataQuadraturaColumn), Value, dtBIL_088.MancataQuadraturaColumn.ColumnName)
            End Set
        End Property

        '''<Summary>
        '''Tracciato: BIL_088, Campo: Filler07
        '''
        '''</Summary>
        Public Property Filler07() As String
            Get
                ' Filler07 is read and written like every other String column, with no special
                ' handling here.
                Return Me.GetFieldString(Me(dtBIL_088.Filler07Column), dtBIL_088.Filler07Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtBIL_088.Filler07Column), Value, dtBIL_088.Filler07Column.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
