Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase
    
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        
        ''' <summary>
        ''' The flag is passed unchanged to GetFieldlong, and whether the sign is turned is decided
        ''' there. Being read-only, this overload never writes to the cell.
        ''' </summary>
        Public ReadOnly Property S32_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is looked up by bridator DataColumn object, not by bridator name. The name is
                ' passed to the helper only as a separate argument.
                Return Me.GetFieldlong(Me(Me.dt760_199.S32_c1Column), Me.dt760_199.S32_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Both S33_c1 declarations carry Overloads, and so do both S34_c1 ones. Once one
        ''' same-named member uses that keyword, Visual Basic requires it on all of them, so taking
        ''' it off only one breaks the build.
        ''' </summary>
        Public Overloads Property S33_c1() As Long
            Get
                ' The value comes back as a Long, so amounts are whole numbers within the signed
                ' 64-bit range. A fractional amount cannot pass through these properties.
                Return Me.GetFieldlong(Me(Me.dt760_199.S33_c1Column), Me.dt760_199.S33_c1Column.ColumnName)
            End Get
            Set
                ' SetField receives the current cell value, the new value and the column name.
                ' Whether and how the cell changes is decided there, not in this setter.
                Me.SetField(Me(Me.dt760_199.S33_c1Column), value, Me.dt760_199.S33_c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag overload of S33_c1 is read-only, so the flag changes only how the value is
        ''' read. Storing a value always goes through the parameterless form above, which has both
        ''' accessors.
        ''' </summary>
        Public Overloads ReadOnly Property S33_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The same S33_c1Column member feeds both the row indexer and the ColumnName
                ' argument, so the cell read and the name reported with it belong to one column.
                Return Me.GetFieldlong(Me(Me.dt760_199.S33_c1Column), Me.dt760_199.S33_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S34_c1 repeats the S33_c1 pair line for line. Only the column member differs, so an edit
        ''' made to one pair usually needs the same edit in the other.
        ''' </summary>
        Public Overloads Property S34_c1() As Long
            Get
                ' Without the flag, the two-argument GetFieldlong is called, so whatever that
                ' overload does by default decides the sign of the returned value.
                Return Me.GetFieldlong(Me(Me.dt760_199.S34_c1Column), Me.dt760_199.S34_c1Column.ColumnName)
            End Get
            Set
                ' The setter's parameter is Long. Under Option Strict Off, a caller assigning a
                ' Double has it converted before this line runs, and Visual Basic rounds halves to
                ' even: 2.5 is stored as 2 and 3.5 as 4.
                Me.SetField(Me(Me.dt760_199.S34_c1Column), value, Me.dt760_199.S34_c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Marked Overloads to match the read-write S34_c1 above. The flag form has no Set, so
        ''' S34_c1(True) = x does not compile.
        ''' </summary>
        Public Overloads ReadOnly Property S34_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean is forwarded as the third argument without being checked or changed
                ' here, so True and False reach GetFieldlong exactly as the caller passed them.
                Return Me.GetFieldlong(Me(Me.dt760_199.S34_c1Column), Me.dt760_199.S34_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the only text column in this segment. It reads through GetFieldString instead of
        ''' GetFieldlong and has no overload with the flag.
        ''' </summary>
        Public Property IAS_PerDestinazione() As String
            Get
                ' Text reads get the same cell-and-name pair as the numeric reads. Only the helper
                ' differs, so handling of an empty or missing text cell rests entirely in
                ' GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_199.IAS_PerDestinazioneColumn), Me.dt760_199.IAS_PerDestinazioneColumn.ColumnName)
            End Get
            Set
                ' The String goes to SetField with the same three-argument shape used for the Long
                ' columns: the current cell value first, then the new value, then the column name.
                Me.SetField(Me(Me.dt760_199.IAS_PerDestinazioneColumn), value, Me.dt760_199.IAS_PerDestinazioneColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S26_c2 to S38_c2 all follow one pattern: a read-write property plus a read-only overload
        ''' that takes the flag. A new column should copy both, using bridator own Column member for both
        ''' the indexer and the name argument. If the two disagree, the value comes from one column
        ''' while the name of another is passed with it.
        ''' </summary>
        Public Property S26_c2() As Long
            Get
                ' The columns from S26_c2 to S34_c2 carry only the _c2 suffix here. From S35 on,
                ' each number appears twice, first as _c1 and then as _c2.
                Return Me.GetFieldlong(Me(Me.dt760_199.S26_c2Column), Me.dt760_199.S26_c2Column.ColumnName)
            End Get
            Set
                ' The value is passed as a Long, so SetField gets a whole number even when the
                ' caller computed it from a fractional expression.
                Me.SetField(Me(Me.dt760_199.S26_c2Column), value, Me.dt760_199.S26_c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Neither S26_c2 declaration has the Overloads keyword. Adding it to only one of the pair
        ''' does not compile, so change both together.
        ''' </summary>
        Public ReadOnly Property S26_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The name argument is read from the DataColumn at call time, so renaming the
                ' column in the table definition changes what is passed here with no edit to this
                ' line.
                Return Me.GetFieldlong(Me(Me.dt760_199.S26_c2Column), Me.dt760_199.S26_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S27_c2 follows the S26_c2 layout: a read-write property, then a read-only overload that
        ''' takes the flag.
        ''' </summary>
        Public Property S27_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S27_c2Column), Me.dt760_199.S27_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S27_c2Column), value, Me.dt760_199.S27_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S27_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag overload and the plain getter read the same cell. They differ only in
                ' the extra Boolean that GetFieldlong receives.
                Return Me.GetFieldlong(Me(Me.dt760_199.S27_c2Column), Me.dt760_199.S27_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S28_c2() As Long
            Get
                ' Each read looks the cell up again through the indexer, so a value set through
                ' another path is seen on the next read with no caching in this class.
                Return Me.GetFieldlong(Me(Me.dt760_199.S28_c2Column), Me.dt760_199.S28_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S28_c2Column), value, Me.dt760_199.S28_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S28_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S28_c2Column), Me.dt760_199.S28_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S29_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S29_c2Column), Me.dt760_199.S29_c2Column.ColumnName)
            End Get
            Set
                ' Every setter in this class does nothing besides this call. Checks or conversions
                ' for the stored Long have to live in SetField.
                Me.SetField(Me(Me.dt760_199.S29_c2Column), value, Me.dt760_199.S29_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S29_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S29_c2Column), Me.dt760_199.S29_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S30_c2() As Long
            Get
                ' S30_c2 reads through the two-argument helper, like every other parameterless
                ' Long getter here.
                Return Me.GetFieldlong(Me(Me.dt760_199.S30_c2Column), Me.dt760_199.S30_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S30_c2Column), value, Me.dt760_199.S30_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S30_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S30_c2Column), Me.dt760_199.S30_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S31_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S31_c2Column), Me.dt760_199.S31_c2Column.ColumnName)
            End Get
            Set
                ' Assigning through S31_c2 and then reading S31_c2(flag) uses the same column, so
                ' the stored value is what the flag form works on.
                Me.SetField(Me(Me.dt760_199.S31_c2Column), value, Me.dt760_199.S31_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S31_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S31_c2Column), Me.dt760_199.S31_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S32_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S32_c2Column), Me.dt760_199.S32_c2Column.ColumnName)
            End Get
            Set
                ' The indexer argument and the ColumnName source are both S32_c2Column. Changing
                ' one without the other would send the name of a different column along with this
                ' value.
                Me.SetField(Me(Me.dt760_199.S32_c2Column), value, Me.dt760_199.S32_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S32_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Unlike S32_c1, which has only this read-only flag form, S32_c2 also has a
                ' settable parameterless property.
                Return Me.GetFieldlong(Me(Me.dt760_199.S32_c2Column), Me.dt760_199.S32_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S33_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S33_c2Column), Me.dt760_199.S33_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S33_c2Column), value, Me.dt760_199.S33_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S33_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag overload of S33_c2 has no Overloads keyword, unlike S33_c1. Both pairs
                ' compile because each name's declarations are consistent among themselves.
                Return Me.GetFieldlong(Me(Me.dt760_199.S33_c2Column), Me.dt760_199.S33_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S34_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S34_c2Column), Me.dt760_199.S34_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S34_c2Column), value, Me.dt760_199.S34_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S34_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads with the flag all return Long, so the sign decided by GetFieldlong still
                ' has to fit the signed 64-bit range.
                Return Me.GetFieldlong(Me(Me.dt760_199.S34_c2Column), Me.dt760_199.S34_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S35_c1() As Long
            Get
                ' From here on, each column number has a _c1 and a _c2 member, each with its own
                ' pair of properties.
                Return Me.GetFieldlong(Me(Me.dt760_199.S35_c1Column), Me.dt760_199.S35_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S35_c1Column), value, Me.dt760_199.S35_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S35_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S35_c1Column), Me.dt760_199.S35_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S35_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S35_c2Column), Me.dt760_199.S35_c2Column.ColumnName)
            End Get
            Set
                ' Writing S35_c2 affects only that column. S35_c1 is a separate cell, even though
                ' the two properties share the number.
                Me.SetField(Me(Me.dt760_199.S35_c2Column), value, Me.dt760_199.S35_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S35_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S35_c2Column), Me.dt760_199.S35_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S36_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S36_c1Column), Me.dt760_199.S36_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S36_c1Column), value, Me.dt760_199.S36_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S36_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is not stored anywhere. Each call to S36_c1(flag) passes it afresh, so
                ' consecutive reads with different flags each call the helper independently.
                Return Me.GetFieldlong(Me(Me.dt760_199.S36_c1Column), Me.dt760_199.S36_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S36_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S36_c2Column), Me.dt760_199.S36_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S36_c2Column), value, Me.dt760_199.S36_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S36_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S36_c2Column), Me.dt760_199.S36_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S37_c1Column), Me.dt760_199.S37_c1Column.ColumnName)
            End Get
            Set
                ' The column's data type is not checked here. The Long value is handed to SetField
                ' as it is, along with the column name.
                Me.SetField(Me(Me.dt760_199.S37_c1Column), value, Me.dt760_199.S37_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S37_c1Column), Me.dt760_199.S37_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S37_c2Column), Me.dt760_199.S37_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S37_c2Column), value, Me.dt760_199.S37_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' S37_c2(flag) repeats the three-argument call used by every other flag overload
                ' in this class.
                Return Me.GetFieldlong(Me(Me.dt760_199.S37_c2Column), Me.dt760_199.S37_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S38_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S38_c1Column), Me.dt760_199.S38_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S38_c1Column), value, Me.dt760_199.S38_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S38_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' S38_c1 is the last column in this class that has both the read-write property
                ' and the flag overload.
                Return Me.GetFieldlong(Me(Me.dt760_199.S38_c1Column), Me.dt760_199.S38_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S38_c2 is the only Long column in this class with no overload taking the flag, so
        ''' callers cannot pass the flag when reading it.
        ''' </summary>
        Public Property S38_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S38_c2Column), Me.dt760_199.S38_c2Column.ColumnName)
            End Get
            Set
                ' As with the other setters, the current cell value, the new value and the column
                ' name go to SetField in that order, and SetField decides what is written.
                Me.SetField(Me(Me.dt760_199.S38_c2Column), value, Me.dt760_199.S38_c2Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
