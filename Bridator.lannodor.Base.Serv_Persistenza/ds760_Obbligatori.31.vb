' Gives the row type _760_027Row, nested in the dataset class ds760_Obbligatori, typed accessors
' for a fixed set of columns reached through Me.dt760_027. Each getter reads the raw value through
' the row's default indexer. It passes that value and the column name to a base helper chosen by
' the property's type: GetFieldlong for Long, GetFieldDec for Decimal and GetFieldShort for Short.
' Each setter passes the current raw value, the new value and the column name to SetField. All
' columns except NumModZoneFranche also have a read-only overload that takes a Boolean, which the
' parameterless getter fixes at False. With Option Strict Off, implicit narrowing conversions
' compile in this file without a cast, so the compiler does not check them.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' TR2ImpRat_Com is declared Long, like TR2Rata_Com and the three S251c properties, while
        ''' the TR2II to TR2V columns are Decimal. The property type and the getter helper
        ''' (GetFieldlong or GetFieldDec) are paired by hand, so changing a column's type means
        ''' changing both.
        ''' </summary>
        Public Property TR2ImpRat_Com() As Long
            Get
                ' The indexer lookup and ColumnName must name the same column. This pair repeats
                ' in every accessor, so a copied block needs both parts renamed, or it would read
                ' one column while passing another column's name to the helper.
                Return Me.GetFieldlong(Me(Me.dt760_027.TR2ImpRat_ComColumn), Me.dt760_027.TR2ImpRat_ComColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets the row's current value for the column ahead of the new value and
                ' the column name, and this setter does no conversion or checking of value itself.
                Me.SetField(Me(Me.dt760_027.TR2ImpRat_ComColumn), value, Me.dt760_027.TR2ImpRat_ComColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload shares the name with the property above and differs only by bridator parameter.
        ''' Being ReadOnly, TR2ImpRat_Com(True) can be read but not assigned; assignment goes
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property TR2ImpRat_Com(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes through unchanged, so TR2ImpRat_Com(False) makes exactly the same
                ' GetFieldlong call as the parameterless getter and returns the same result; only
                ' a True argument can lead to a different one. VB chooses the overload by its
                ' argument list, so a caller reaches this form only by passing the Boolean.
                Return Me.GetFieldlong(Me(Me.dt760_027.TR2ImpRat_ComColumn), Me.dt760_027.TR2ImpRat_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TR2Rata_Com uses the same Long pattern: the parameterless form reads with False and is
        ''' the only one that writes, and the Boolean form only reads.
        ''' </summary>
        Public Property TR2Rata_Com() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TR2Rata_ComColumn), Me.dt760_027.TR2Rata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2Rata_ComColumn), value, Me.dt760_027.TR2Rata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2Rata_Com(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TR2Rata_ComColumn), Me.dt760_027.TR2Rata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here through TR2VRataTot_Com, each column is Decimal and is read through
        ''' GetFieldDec, with the same False default and the same read-only Boolean overload.
        ''' </summary>
        Public Property TR2IIRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRata_ComColumn), Me.dt760_027.TR2IIRata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIRata_ComColumn), value, Me.dt760_027.TR2IIRata_ComColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' For example, TR2IIRata_Com(False) and TR2IIRata_Com() both call GetFieldDec with False
        ''' for the same column and so give the same value.
        ''' </summary>
        Public ReadOnly Property TR2IIRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRata_ComColumn), Me.dt760_027.TR2IIRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the II, III, IV and V groups has three Decimal columns, Rata, RataInt and
        ''' RataTot, with identical accessor shapes; only the column they refer to changes.
        ''' </summary>
        Public Property TR2IIRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRataInt_ComColumn), Me.dt760_027.TR2IIRataInt_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIRataInt_ComColumn), value, Me.dt760_027.TR2IIRataInt_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRataInt_ComColumn), Me.dt760_027.TR2IIRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing here derives the total from the instalment and bridator interest. The stored value is
        ''' whatever was last assigned.
        ''' </summary>
        Public Property TR2IIRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRataTot_ComColumn), Me.dt760_027.TR2IIRataTot_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIRataTot_ComColumn), value, Me.dt760_027.TR2IIRataTot_ComColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading the total with a flag also goes straight to GetFieldDec for its own column, so
        ''' the instalment and interest columns play no part on this read either.
        ''' </summary>
        Public ReadOnly Property TR2IIRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRataTot_ComColumn), Me.dt760_027.TR2IIRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IIIRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRata_ComColumn), Me.dt760_027.TR2IIIRata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIIRata_ComColumn), value, Me.dt760_027.TR2IIIRata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIIRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRata_ComColumn), Me.dt760_027.TR2IIIRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Setting TR2IIIRataInt_Com writes only its own column through SetField.
        ''' </summary>
        Public Property TR2IIIRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRataInt_ComColumn), Me.dt760_027.TR2IIIRataInt_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIIRataInt_ComColumn), value, Me.dt760_027.TR2IIIRataInt_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIIRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRataInt_ComColumn), Me.dt760_027.TR2IIIRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like the II total, TR2IIIRataTot_Com is a plain stored column, and no accessor here
        ''' writes it except its own setter.
        ''' </summary>
        Public Property TR2IIIRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRataTot_ComColumn), Me.dt760_027.TR2IIIRataTot_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIIRataTot_ComColumn), value, Me.dt760_027.TR2IIIRataTot_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIIRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRataTot_ComColumn), Me.dt760_027.TR2IIIRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The IV group starts here and keeps the Decimal pattern, column for column.
        ''' </summary>
        Public Property TR2IVRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRata_ComColumn), Me.dt760_027.TR2IVRata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IVRata_ComColumn), value, Me.dt760_027.TR2IVRata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IVRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRata_ComColumn), Me.dt760_027.TR2IVRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IVRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRataInt_ComColumn), Me.dt760_027.TR2IVRataInt_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IVRataInt_ComColumn), value, Me.dt760_027.TR2IVRataInt_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IVRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRataInt_ComColumn), Me.dt760_027.TR2IVRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The IV total is read and written only through its own column, as in the other groups.
        ''' </summary>
        Public Property TR2IVRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRataTot_ComColumn), Me.dt760_027.TR2IVRataTot_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IVRataTot_ComColumn), value, Me.dt760_027.TR2IVRataTot_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IVRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRataTot_ComColumn), Me.dt760_027.TR2IVRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The V group is the last set of Decimal columns and uses the same three-column shape.
        ''' </summary>
        Public Property TR2VRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRata_ComColumn), Me.dt760_027.TR2VRata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2VRata_ComColumn), value, Me.dt760_027.TR2VRata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2VRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRata_ComColumn), Me.dt760_027.TR2VRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2VRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRataInt_ComColumn), Me.dt760_027.TR2VRataInt_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2VRataInt_ComColumn), value, Me.dt760_027.TR2VRataInt_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2VRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRataInt_ComColumn), Me.dt760_027.TR2VRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TR2VRataTot_Com ends the Decimal columns. Any code that needs a total built from
        ''' TR2VRata_Com and TR2VRataInt_Com must compute it and assign it here.
        ''' </summary>
        Public Property TR2VRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRataTot_ComColumn), Me.dt760_027.TR2VRataTot_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2VRataTot_ComColumn), value, Me.dt760_027.TR2VRataTot_ComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2VRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRataTot_ComColumn), Me.dt760_027.TR2VRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumModZoneFranche is the only Short column and the only one read without a Boolean
        ''' argument. GetFieldShort receives just the value and the column name, and there is no
        ''' overload to pass a flag to.
        ''' </summary>
        Public Property NumModZoneFranche() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.NumModZoneFrancheColumn), Me.dt760_027.NumModZoneFrancheColumn.ColumnName)
            End Get
            Set
                ' The setter uses the same SetField call as the Long and Decimal columns, with a
                ' Short as the new value.
                Me.SetField(Me(Me.dt760_027.NumModZoneFrancheColumn), value, Me.dt760_027.NumModZoneFrancheColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The three S251c columns go back to the Long pattern, with GetFieldlong and a False
        ''' default.
        ''' </summary>
        Public Property S251c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c1Column), Me.dt760_027.S251c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S251c1Column), value, Me.dt760_027.S251c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S251c1(True) and S251c1(False) both end in GetFieldlong for S251c1Column and differ only
        ''' in the third argument.
        ''' </summary>
        Public ReadOnly Property S251c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c1Column), Me.dt760_027.S251c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S251c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c2Column), Me.dt760_027.S251c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S251c2Column), value, Me.dt760_027.S251c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload differs from its parameterless twin only by passing bolNegative instead of
        ''' False.
        ''' </summary>
        Public ReadOnly Property S251c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c2Column), Me.dt760_027.S251c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S251c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c3Column), Me.dt760_027.S251c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S251c3Column), value, Me.dt760_027.S251c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S251c3(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last accessor of the row. Any new column added below should copy one
                ' of the shown shapes: a read-write property with a False default plus a read-only
                ' Boolean overload, or the single Short form.
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c3Column), Me.dt760_027.S251c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
