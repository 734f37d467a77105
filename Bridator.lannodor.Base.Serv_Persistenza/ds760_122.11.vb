' Adds typed accessors to the row class of a typed data set, one group per column of the 760_122
' table. Each Long column has a read/write property and a read-only overload that takes a Boolean.
' The read/write getter calls GetFieldlong with False, and the overload passes the caller's flag
' on unchanged. The two Short columns read through GetFieldShort, which takes no such flag. Every
' accessor gets its column object from the row's dt760_122 member and hands both the cell, via
' Me(column), and the column name to the helper. Apart from the 0/1 guard on S113ACE, setters pass
' whatever they receive straight to SetField.
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
    Inherits DataSetBase

    Partial Public Class _760_122Row
        Inherits DataRowBase


        ''' <summary>
        ''' Read-only overload that takes the caller's flag. Most columns below pair this with a
        ''' parameterless read/write form, but this one does not, so no property setter for the
        ''' column sits in this class.
        ''' </summary>
        Public ReadOnly Property TN10DaRQ62_Ires(bolNegative As Boolean) As Long
            Get
                ' The cell value, the column name and bolNegative go to GetFieldlong together, so
                ' how the flag changes the returned Long is decided entirely inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN10DaRQ62_IresColumn), _
                                    Me.dt760_122.TN10DaRQ62_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Parameterless form paired with the flagged overload below. Visual Basic tells them apart
        ''' by argument list, so TN10DaRQ43c11_Ires reads with the flag off and
        ''' TN10DaRQ43c11_Ires(True) passes it on.
        ''' </summary>
        Public Property TN10DaRQ43c11_Ires() As Long
            Get
                ' The flag is fixed at False here, so this getter returns the same as the overload
                ' below called with False.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN10DaRQ43c11_IresColumn), _
                                    Me.dt760_122.TN10DaRQ43c11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column name is passed along with the column value so that SetField
                ' receives both the field and bridator name for this table.
                Me.SetField(Me(Me.dt760_122.TN10DaRQ43c11_IresColumn), Value, _
                            Me.dt760_122.TN10DaRQ43c11_IresColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Reads the same column object as the read/write form above, so a value written through
        ''' that setter is what this overload reads, passed through GetFieldlong with the caller's
        ''' flag.
        ''' </summary>
        Public ReadOnly Property TN10DaRQ43c11_Ires(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN10DaRQ43c11_IresColumn), _
                                    Me.dt760_122.TN10DaRQ43c11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This flag is read and written as a Short. Bridator setter is the only one in this row
        ''' that checks the value before storing it.
        ''' </summary>
        Public Property S113ACE() As Short
            Get
                ' GetFieldShort receives only the cell and the column name. No Boolean is passed,
                ' so this Short column has no flagged overload like the Long columns.
                Return Me.GetFieldShort(Me(Me.dt760_122.S113ACEColumn), Me.dt760_122.S113ACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test looks for the value's text inside the string "0|1". For a Short only 0
                ' and 1 match: 2 gives "2", 10 gives "10" and -1 gives "-1", and none of these
                ' occur in "0|1", so all three are refused.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value only shows a modal message box and is not stored. No
                    ' exception is raised, so the caller carries on and the column keeps bridator
                    ' previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S113ACE della tabella 760_122", Value.ToString))
                Else
                    ' The column is written only after the 0/1 check passes, which keeps it
                    ' limited to the two choices offered by bridator combo.
                    Me.SetField(Me(Me.dt760_122.S113ACEColumn), Value, _
                                Me.dt760_122.S113ACEColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Same Short shape as S113ACE, but the setter has no range check, so any Short, including
        ''' values other than 0 and 1, is stored as given.
        ''' </summary>
        Public Property S113CalcEcc() As Short
            Get
                ' Read with no flag, like S113ACE. Changing this column to Long would also mean
                ' switching to GetFieldlong and adding its flag argument.
                Return Me.GetFieldShort(Me(Me.dt760_122.S113CalcEccColumn), Me.dt760_122.S113CalcEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_122.S113CalcEccColumn), Value, _
                            Me.dt760_122.S113CalcEccColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Follows the common Long pattern: a getter fixed at False, a setter straight to SetField,
        ''' and a flagged read-only overload below on the same column.
        ''' </summary>
        Public Property S113EcccreIRAP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S113EcccreIRAPColumn), _
                                    Me.dt760_122.S113EcccreIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The flag plays no part in writes. The value is stored as passed, and bolNegative
                ' only reaches GetFieldlong when the column is read.
                Me.SetField(Me(Me.dt760_122.S113EcccreIRAPColumn), Value, _
                            Me.dt760_122.S113EcccreIRAPColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Both S113EcccreIRAP overloads must name the same column object. If one were pointed at
        ''' another column, the flagged and unflagged reads would silently disagree.
        ''' </summary>
        Public ReadOnly Property S113EcccreIRAP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S113EcccreIRAPColumn), _
                                    Me.dt760_122.S113EcccreIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same two-overload pattern for ReddImpr_P. A change to how a Long column is read has to
        ''' be repeated in both getters to keep them consistent.
        ''' </summary>
        Public Property ReddImpr_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ReddImpr_PColumn), _
                                    Me.dt760_122.ReddImpr_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.ReddImpr_PColumn), Value, _
                            Me.dt760_122.ReddImpr_PColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read of ReddImpr_P. The argument is passed through without checks, and False
        ''' gives the same result as the parameterless getter above.
        ''' </summary>
        Public ReadOnly Property ReddImpr_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ReddImpr_PColumn), _
                                    Me.dt760_122.ReddImpr_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ReddImpMar_P uses the same read/write plus flagged read arrangement, with no validation
        ''' in its setter.
        ''' </summary>
        Public Property ReddImpMar_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ReddImpMar_PColumn), _
                                    Me.dt760_122.ReddImpMar_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.ReddImpMar_PColumn), Value, _
                            Me.dt760_122.ReddImpMar_PColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read of ReddImpMar_P, resolved through the same column object as its setter
        ''' above.
        ''' </summary>
        Public ReadOnly Property ReddImpMar_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ReddImpMar_PColumn), _
                                    Me.dt760_122.ReddImpMar_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ReddCompl_P is read with False by default and written unchecked through SetField, along
        ''' with its column name.
        ''' </summary>
        Public Property ReddCompl_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ReddCompl_PColumn), _
                                    Me.dt760_122.ReddCompl_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.ReddCompl_PColumn), Value, _
                            Me.dt760_122.ReddCompl_PColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged overload for ReddCompl_P. Callers choose the flag per read, and it is never
        ''' stored with the row.
        ''' </summary>
        Public ReadOnly Property ReddCompl_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ReddCompl_PColumn), _
                                    Me.dt760_122.ReddCompl_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Perd_P keeps the common pattern: one column, one unchecked setter, two getters that
        ''' differ only in the Boolean passed to GetFieldlong.
        ''' </summary>
        Public Property Perd_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Perd_PColumn), _
                                    Me.dt760_122.Perd_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.Perd_PColumn), Value, _
                            Me.dt760_122.Perd_PColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Passing True here is the only way to read Perd_P with the flag on, because the
        ''' parameterless getter always sends False.
        ''' </summary>
        Public ReadOnly Property Perd_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Perd_PColumn), _
                                    Me.dt760_122.Perd_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' PerdPerImpPrec_P is another Long column accessed by the same pair of overloads.
        ''' </summary>
        Public Property PerdPerImpPrec_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.PerdPerImpPrec_PColumn), _
                                    Me.dt760_122.PerdPerImpPrec_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.PerdPerImpPrec_PColumn), Value, _
                            Me.dt760_122.PerdPerImpPrec_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property PerdPerImpPrec_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.PerdPerImpPrec_PColumn), _
                                    Me.dt760_122.PerdPerImpPrec_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ACEStartLib_P is a Long column. Unlike the Short S113ACE column, its setter accepts any
        ''' value without checking it.
        ''' </summary>
        Public Property ACEStartLib_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ACEStartLib_PColumn), _
                                    Me.dt760_122.ACEStartLib_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.ACEStartLib_PColumn), Value, _
                            Me.dt760_122.ACEStartLib_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property ACEStartLib_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ACEStartLib_PColumn), _
                                    Me.dt760_122.ACEStartLib_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ReddImpon_P follows the same read/write plus flagged read arrangement.
        ''' </summary>
        Public Property ReddImpon_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ReddImpon_PColumn), _
                                    Me.dt760_122.ReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.ReddImpon_PColumn), Value, _
                            Me.dt760_122.ReddImpon_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property ReddImpon_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.ReddImpon_PColumn), _
                                    Me.dt760_122.ReddImpon_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' EccPrecDic_P pairs a read/write property with a flagged read-only overload, both on the
        ''' same column.
        ''' </summary>
        Public Property EccPrecDic_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.EccPrecDic_PColumn), _
                                    Me.dt760_122.EccPrecDic_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.EccPrecDic_PColumn), Value, _
                            Me.dt760_122.EccPrecDic_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EccPrecDic_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.EccPrecDic_PColumn), _
                                    Me.dt760_122.EccPrecDic_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' EccCompF24_P is read with False by default, and the overload below forwards the caller's
        ''' choice of flag.
        ''' </summary>
        Public Property EccCompF24_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.EccCompF24_PColumn), _
                                    Me.dt760_122.EccCompF24_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.EccCompF24_PColumn), Value, _
                            Me.dt760_122.EccCompF24_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EccCompF24_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.EccCompF24_PColumn), _
                                    Me.dt760_122.EccCompF24_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' EccUtil_P follows the same pattern, and its setter stores values unchecked.
        ''' </summary>
        Public Property EccUtil_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.EccUtil_PColumn), _
                                    Me.dt760_122.EccUtil_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.EccUtil_PColumn), Value, _
                            Me.dt760_122.EccUtil_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EccUtil_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.EccUtil_PColumn), _
                                    Me.dt760_122.EccUtil_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' OnDetr_P pairs a read/write property with a flagged read on one column object.
        ''' </summary>
        Public Property OnDetr_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.OnDetr_PColumn), _
                                    Me.dt760_122.OnDetr_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.OnDetr_PColumn), Value, _
                            Me.dt760_122.OnDetr_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property OnDetr_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.OnDetr_PColumn), _
                                    Me.dt760_122.OnDetr_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' CredImp_P uses the same two overloads, and the value goes to SetField together with its
        ''' column name.
        ''' </summary>
        Public Property CredImp_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.CredImp_PColumn), _
                                    Me.dt760_122.CredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.CredImp_PColumn), Value, _
                            Me.dt760_122.CredImp_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CredImp_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.CredImp_PColumn), _
                                    Me.dt760_122.CredImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Rit_P keeps the common Long pattern: a fixed False flag on the plain getter and an
        ''' unchecked setter.
        ''' </summary>
        Public Property Rit_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Rit_PColumn), _
                                    Me.dt760_122.Rit_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.Rit_PColumn), Value, _
                            Me.dt760_122.Rit_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Rit_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Rit_PColumn), _
                                    Me.dt760_122.Rit_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Acc_P is read and written the same way as the other Long columns in this row class.
        ''' </summary>
        Public Property Acc_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Acc_PColumn), _
                                    Me.dt760_122.Acc_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.Acc_PColumn), Value, _
                            Me.dt760_122.Acc_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Acc_P(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Acc_PColumn), _
                                    Me.dt760_122.Acc_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Altri_P is the last column with the common pair: a read/write property fixed at False
        ''' and the flagged overload below.
        ''' </summary>
        Public Property Altri_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Altri_PColumn), _
                                    Me.dt760_122.Altri_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_122.Altri_PColumn), Value, _
                            Me.dt760_122.Altri_PColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Altri_P(bolNegative As Boolean) As Long
            Get
                ' As in every flagged overload of this class, bolNegative goes to GetFieldlong
                ' unchanged together with the column name.
                Return Me.GetFieldlong(Me(Me.dt760_122.Altri_PColumn), _
                                    Me.dt760_122.Altri_PColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
