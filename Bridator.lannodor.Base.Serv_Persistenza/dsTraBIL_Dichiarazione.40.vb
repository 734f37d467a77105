Imports System.Data.SqlClient
Imports System.Data.SqlTypes


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This reads BII5SvalTotColumn, which is a different column from the one BIISvalTot uses.
        ''' Only the flagged read exists for it here, with no setter and no plain getter.
        ''' </summary>
        Public ReadOnly Property BII5SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                ' Long and Int64 are the same 64-bit type in Visual Basic, so this property
                ' returns the same type as the other amounts in this row. The column object from
                ' dtBIL_005 supplies both the cell lookup and the name passed to GetFieldLong, so
                ' the two cannot drift apart.
                Return GetFieldLong(Me(dtBIL_005.BII5SvalTotColumn), dtBIL_005.BII5SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount has two overloads. Writes go only through this parameterless one, because
        ''' the overload taking bolNegative is ReadOnly. VB tells them apart by their arguments, so
        ''' BII = x always binds to this one.
        ''' </summary>
        Public Property BII() As Int64
            Get
                ' The cell is looked up by its column object and handed to the two-argument
                ' GetFieldLong along with the column name. That helper decides how an empty or
                ' non-numeric cell becomes an Int64; this getter adds no handling of its own.
                Return GetFieldLong(Me(dtBIL_005.BIIColumn), dtBIL_005.BIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                ' SetField receives the current cell content, the new value and the column name.
                ' No range or sign check happens here, so any Int64, whether negative, zero or
                ' large, is passed on to the helper unchanged.
                SetField(Me(dtBIL_005.BIIColumn), Value, dtBIL_005.BIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed straight to GetFieldLong. The value written through BII() is not
        ''' changed; only this read takes the flag into account.
        ''' </summary>
        Public ReadOnly Property BII(ByVal bolNegative As Boolean) As Int64
            Get
                ' This reads the same column as the parameterless BII, so a value just written
                ' through BII() is what this read works from. The only difference is the third
                ' argument given to GetFieldLong.
                Return GetFieldLong(Me(dtBIL_005.BIIColumn), dtBIL_005.BIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_BII has its own column, so writing BII leaves Q_BII unchanged, and the reverse holds
        ''' too.
        ''' </summary>
        Public Property Q_BII() As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.Q_BIIColumn), dtBIL_005.Q_BIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.Q_BIIColumn), Value, dtBIL_005.Q_BIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, Q_BII(True) binds to this read-only getter, while Q_BII = 500 binds to the
        ''' parameterless setter above.
        ''' </summary>
        Public ReadOnly Property Q_BII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.Q_BIIColumn), dtBIL_005.Q_BIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BIIIncre starts the run of movement amounts: increase, reclassification, decrease,
        ''' revaluation, depreciation, write-down and other changes. Each one is a separate stored
        ''' column with a plain getter/setter and a flagged read.
        ''' </summary>
        Public Property BIIIncre() As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIIncreColumn), dtBIL_005.BIIIncreColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIIIncreColumn), Value, dtBIL_005.BIIIncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIIIncre(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag reaches GetFieldLong exactly as the caller passes it. True and False
                ' read the same stored cell and differ only in what the helper returns.
                Return GetFieldLong(Me(dtBIL_005.BIIIncreColumn), dtBIL_005.BIIIncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BIIRicla() As Int64
            Get
                ' Every getter in this class reads one column and nothing else. The value here
                ' does not depend on BIIIncre or BIIDecre.
                Return GetFieldLong(Me(dtBIL_005.BIIRiclaColumn), dtBIL_005.BIIRiclaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIIRiclaColumn), Value, dtBIL_005.BIIRiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIIRicla(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIRiclaColumn), dtBIL_005.BIIRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BIIDecre() As Int64
            Get
                ' A decrease is stored as whatever number the caller writes. This setter does not
                ' make it negative or positive, so the sign convention belongs to the code that
                ' fills the row.
                Return GetFieldLong(Me(dtBIL_005.BIIDecreColumn), dtBIL_005.BIIDecreColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIIDecreColumn), Value, dtBIL_005.BIIDecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIIDecre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIDecreColumn), dtBIL_005.BIIDecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BIIRival() As Int64
            Get
                ' BIIRival reads only its own column. BIIRivalTot further down is read separately
                ' and is not derived from this value.
                Return GetFieldLong(Me(dtBIL_005.BIIRivalColumn), dtBIL_005.BIIRivalColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIIRivalColumn), Value, dtBIL_005.BIIRivalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIIRival(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIRivalColumn), dtBIL_005.BIIRivalColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BIIAmmo() As Int64
            Get
                ' This reads the BIIAmmo column only. It has no link to BIIAmmoTot.
                Return GetFieldLong(Me(dtBIL_005.BIIAmmoColumn), dtBIL_005.BIIAmmoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIIAmmoColumn), Value, dtBIL_005.BIIAmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIIAmmo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIAmmoColumn), dtBIL_005.BIIAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BIISval() As Int64
            Get
                ' BIISval uses BIISvalColumn. BIISvalTot and BII5SvalTot each read a different
                ' column, so the three values can differ.
                Return GetFieldLong(Me(dtBIL_005.BIISvalColumn), dtBIL_005.BIISvalColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIISvalColumn), Value, dtBIL_005.BIISvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIISval(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIISvalColumn), dtBIL_005.BIISvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BIIAltreVar() As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIAltreVarColumn), dtBIL_005.BIIAltreVarColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                ' Like the other movement setters, this one only stores its value. It does not
                ' change BIITotVar.
                SetField(Me(dtBIL_005.BIIAltreVarColumn), Value, dtBIL_005.BIIAltreVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIIAltreVar(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIAltreVarColumn), dtBIL_005.BIIAltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BIITotVar is stored like any other field. Nothing here computes it from the increase,
        ''' reclassification, decrease, revaluation, depreciation, write-down or other-change
        ''' fields. Changing one of those leaves it as it was, so the caller keeps it in step.
        ''' </summary>
        Public Property BIITotVar() As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIITotVarColumn), dtBIL_005.BIITotVarColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                ' This write changes only BIITotVar's own column. It does not redistribute the
                ' value across the movement fields, so a total that disagrees with them is stored
                ' as given.
                SetField(Me(dtBIL_005.BIITotVarColumn), Value, dtBIL_005.BIITotVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIITotVar(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIITotVarColumn), dtBIL_005.BIITotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BIICosto() As Int64
            Get
                ' BIICosto is read through the same two-argument GetFieldLong path as the other
                ' amounts. No total or movement field feeds into it.
                Return GetFieldLong(Me(dtBIL_005.BIICostoColumn), dtBIL_005.BIICostoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIICostoColumn), Value, dtBIL_005.BIICostoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIICosto(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIICostoColumn), dtBIL_005.BIICostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BIIRivalTot is a stored column, separate from BIIRival. Writing one does not update the
        ''' other.
        ''' </summary>
        Public Property BIIRivalTot() As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIRivalTotColumn), dtBIL_005.BIIRivalTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIIRivalTotColumn), Value, dtBIL_005.BIIRivalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIIRivalTot(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flagged read of the revaluation total passes the flag to GetFieldLong in the
                ' same way as the flagged reads for single amounts.
                Return GetFieldLong(Me(dtBIL_005.BIIRivalTotColumn), dtBIL_005.BIIRivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BIIAmmoTot is a stored column, separate from BIIAmmo. Writing one does not update the
        ''' other.
        ''' </summary>
        Public Property BIIAmmoTot() As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIAmmoTotColumn), dtBIL_005.BIIAmmoTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                ' Writing the depreciation total touches only BIIAmmoTotColumn.
                SetField(Me(dtBIL_005.BIIAmmoTotColumn), Value, dtBIL_005.BIIAmmoTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIIAmmoTot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dtBIL_005.BIIAmmoTotColumn), dtBIL_005.BIIAmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column is separate from BII5SvalTot. Writing here has no effect on what BII5SvalTot
        ''' returns.
        ''' </summary>
        Public Property BIISvalTot() As Int64
            Get
                ' This reads BIISvalTotColumn, which is not the column BII5SvalTot reads. Code
                ' that moves from one property to the other reads different data.
                Return GetFieldLong(Me(dtBIL_005.BIISvalTotColumn), dtBIL_005.BIISvalTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_005.BIISvalTotColumn), Value, dtBIL_005.BIISvalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIISvalTot(ByVal bolNegative As Boolean) As Int64
            Get
                ' BIISvalTot, unlike BII5SvalTot, has a parameterless read/write form as well as
                ' this flagged read.
                Return GetFieldLong(Me(dtBIL_005.BIISvalTotColumn), dtBIL_005.BIISvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Kept as a String, not a Boolean. Whatever values the caller relies on are not checked
        ''' here.
        ''' </summary>
        Public Property IncludiRivalBII() As String
            Get
                ' The text is read through GetFieldString, not GetFieldLong, so no numeric
                ' conversion is done. Comparisons on the returned string are up to the caller.
                Return GetFieldString(Me(dtBIL_005.IncludiRivalBIIColumn), dtBIL_005.IncludiRivalBIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Any string the caller passes, including an empty one, goes to SetField
                ' unchanged. Nothing limits which values may be stored.
                SetField(Me(dtBIL_005.IncludiRivalBIIColumn), Value, dtBIL_005.IncludiRivalBIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The text fields below have no sign-flag overload, because the flag applies only to
        ''' numeric reads.
        ''' </summary>
        Public Property CommentoBII() As String
            Get
                Return GetFieldString(Me(dtBIL_005.CommentoBIIColumn), dtBIL_005.CommentoBIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_005.CommentoBIIColumn), Value, dtBIL_005.CommentoBIIColumn.ColumnName)
            End Set
        End Property
        Public Property CommentoImmoMat() As String
            Get
                ' The text is read through GetFieldString with the cell and its column name, in
                ' the same way as CommentoBII.
                Return GetFieldString(Me(dtBIL_005.CommentoImmoMatColumn), dtBIL_005.CommentoImmoMatColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField writes only this comment column. CommentoBII is not changed.
                SetField(Me(dtBIL_005.CommentoImmoMatColumn), Value, dtBIL_005.CommentoImmoMatColumn.ColumnName)
            End Set
        End Property
        Public Property IntroLocazione() As String
            Get
                ' IntroLocazione is the last text field in this row class, and it is read through
                ' the same GetFieldString path as the comment fields.
                Return GetFieldString(Me(dtBIL_005.IntroLocazioneColumn), dtBIL_005.IntroLocazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value reaches SetField with no length or content check, so whatever limits
                ' apply are left to SetField and the column definition.
                SetField(Me(dtBIL_005.IntroLocazioneColumn), Value, dtBIL_005.IntroLocazioneColumn.ColumnName)
            End Set
        End Property
    End Class


End Class
