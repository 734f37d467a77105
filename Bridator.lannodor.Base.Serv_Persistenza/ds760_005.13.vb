' Exposes the numeric cells of a 760_005 table row as typed Long and Short properties on the
' nested row class. Each amount has two accessors. The read-write property casts the stored cell
' straight to Long and writes values back through the row's default indexer. The read-only
' overload takes a Boolean and, when it is True, returns the column object's NegativeDefault in
' place of a database null. Every accessor looks up its column through the row's dt760_005 member,
' and the two Short flag properties have only the plain read-write form.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_005
    Inherits DataSetBase
            
    Partial Public Class _760_005Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-write view of the RH16_Z cell. The getter relies on CType alone, so a cell holding
        ''' DBNull cannot become a Long and the read fails with InvalidCastException. Callers that
        ''' may meet a null must use the Boolean overload with True.
        ''' </summary>
        Public Property RH16_Z() As Long
            Get
                ' CType on the boxed cell also accepts a stored Integer or Decimal that fits in a
                ' Long, so the cell's runtime type need not be Long for the read to succeed.
                Return CType(Me(Me.dt760_005.RH16_ZColumn),Long)
            End Get
            Set
                ' The setter boxes the Long and stores it as given. After that the cell is no
                ' longer DBNull, so the null fallback in the overload stops applying until
                ' something writes DBNull back.
                Me(Me.dt760_005.RH16_ZColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the plain property only by its Boolean parameter. Being
        ''' ReadOnly, it can be read but never assigned.
        ''' </summary>
        Public ReadOnly Property RH16_Z(ByVal bolNegative as Boolean) As Long
            Get
                ' True turns on the null check. False skips it and behaves exactly like the plain
                ' getter, including the exception on a null cell.
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.RH16_ZColumn)) Then
                    ' Example: with the cell null, RH16_Z(True) returns the column's
                    ' NegativeDefault while RH16_Z(False) throws. With the cell at 1500, both
                    ' calls return 1500.
                    Return dt760_005.RH16_ZColumn.NegativeDefault
                  Else
                    ' The non-null branch repeats the cast used on the False path, so a non-null
                    ' value reads the same whatever the flag.
                    Return CType(Me(Me.dt760_005.RH16_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.RH16_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as RH16_Z, bound to TotDiff_ZColumn. The getter, setter and overload must
        ''' all name the same column; a mismatch would read one cell and write another without any
        ''' error.
        ''' </summary>
        Public Property TotDiff_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.TotDiff_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.TotDiff_ZColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The null test and the fallback both use TotDiff_ZColumn, so the default returned belongs
        ''' to this column and not to a neighbour.
        ''' </summary>
        Public ReadOnly Property TotDiff_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.TotDiff_ZColumn)) Then
                    Return dt760_005.TotDiff_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.TotDiff_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.TotDiff_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' Trust amounts use two naming forms. Here the suffix comes before _Z, while the ReddEs
        ''' and TotAgev amounts put Trust after _Z. The column members follow the same spelling, so
        ''' use each name exactly as written.
        ''' </summary>
        Public Property TotDiffTrust_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.TotDiffTrust_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.TotDiffTrust_ZColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' On the True path, only a null cell can give a value different from the plain getter.
        ''' </summary>
        Public ReadOnly Property TotDiffTrust_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.TotDiffTrust_ZColumn)) Then
                    Return dt760_005.TotDiffTrust_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.TotDiffTrust_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.TotDiffTrust_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' Any Long the caller passes is stored, including negatives and zero; nothing here checks
        ''' range or sign.
        ''' </summary>
        Public Property ReddEsRF_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.ReddEsRF_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.ReddEsRF_ZColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddEsRF_Z(ByVal bolNegative as Boolean) As Long
            Get
                ' Testing IsDBNull before the cast keeps the True path from throwing. If the order
                ' were reversed, CType would reach the null cell first.
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.ReddEsRF_ZColumn)) Then
                    Return dt760_005.ReddEsRF_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.ReddEsRF_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.ReddEsRF_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' Trust form of ReddEsRF_Z, kept in its own column, so setting either one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property ReddEsRF_ZTrust() As Long
            Get
                Return CType(Me(Me.dt760_005.ReddEsRF_ZTrustColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.ReddEsRF_ZTrustColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddEsRF_ZTrust(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.ReddEsRF_ZTrustColumn)) Then
                    Return dt760_005.ReddEsRF_ZTrustColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.ReddEsRF_ZTrustColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.ReddEsRF_ZTrustColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' Same accessor pair for the RG amount. Like RF and RH, it has a separate Trust column
        ''' declared right after it.
        ''' </summary>
        Public Property ReddEsRG_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.ReddEsRG_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.ReddEsRG_ZColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddEsRG_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.ReddEsRG_ZColumn)) Then
                    Return dt760_005.ReddEsRG_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.ReddEsRG_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.ReddEsRG_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' For a fresh row whose cell is still DBNull, only ReddEsRG_ZTrust(True) returns without
        ''' an exception.
        ''' </summary>
        Public Property ReddEsRG_ZTrust() As Long
            Get
                Return CType(Me(Me.dt760_005.ReddEsRG_ZTrustColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.ReddEsRG_ZTrustColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddEsRG_ZTrust(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.ReddEsRG_ZTrustColumn)) Then
                    Return dt760_005.ReddEsRG_ZTrustColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.ReddEsRG_ZTrustColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.ReddEsRG_ZTrustColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' RH appears both here and in RH16_Z, but they are separate columns with separate
        ''' accessors. No code here derives one from the other.
        ''' </summary>
        Public Property ReddEsRH_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.ReddEsRH_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.ReddEsRH_ZColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddEsRH_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.ReddEsRH_ZColumn)) Then
                    Return dt760_005.ReddEsRH_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.ReddEsRH_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.ReddEsRH_ZColumn),Long)
                End If
            End Get
        End Property
        
        Public Property ReddEsRH_ZTrust() As Long
            Get
                Return CType(Me(Me.dt760_005.ReddEsRH_ZTrustColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.ReddEsRH_ZTrustColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddEsRH_ZTrust(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.ReddEsRH_ZTrustColumn)) Then
                    Return dt760_005.ReddEsRH_ZTrustColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.ReddEsRH_ZTrustColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.ReddEsRH_ZTrustColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' The Fruito amount and its Trust form below follow the same two-accessor pattern and
        ''' share no storage.
        ''' </summary>
        Public Property ReddEsFruito_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.ReddEsFruito_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.ReddEsFruito_ZColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddEsFruito_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.ReddEsFruito_ZColumn)) Then
                    Return dt760_005.ReddEsFruito_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.ReddEsFruito_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.ReddEsFruito_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' A null in this Trust cell does not fall back to ReddEsFruito_Z. The overload returns
        ''' this column's own NegativeDefault.
        ''' </summary>
        Public Property ReddEsFruito_ZTrust() As Long
            Get
                Return CType(Me(Me.dt760_005.ReddEsFruito_ZTrustColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.ReddEsFruito_ZTrustColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddEsFruito_ZTrust(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.ReddEsFruito_ZTrustColumn)) Then
                    Return dt760_005.ReddEsFruito_ZTrustColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.ReddEsFruito_ZTrustColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.ReddEsFruito_ZTrustColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' Despite the Tot prefix, this value is read from its own column and is not computed from
        ''' the ReddEs amounts above. Updating those leaves it unchanged.
        ''' </summary>
        Public Property TotAgev_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.TotAgev_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.TotAgev_ZColumn) = value
            End Set
        End Property

        Public ReadOnly Property TotAgev_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.TotAgev_ZColumn)) Then
                    Return dt760_005.TotAgev_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.TotAgev_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.TotAgev_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' As with the other Trust amounts, this setter writes only its own cell and never updates
        ''' TotAgev_Z.
        ''' </summary>
        Public Property TotAgev_ZTrust() As Long
            Get
                Return CType(Me(Me.dt760_005.TotAgev_ZTrustColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.TotAgev_ZTrustColumn) = value
            End Set
        End Property

        Public ReadOnly Property TotAgev_ZTrust(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.TotAgev_ZTrustColumn)) Then
                    Return dt760_005.TotAgev_ZTrustColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.TotAgev_ZTrustColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.TotAgev_ZTrustColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the ReddEs amounts, PerdRF_Z and PerdRG_Z have no Trust counterpart.
        ''' </summary>
        Public Property PerdRF_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.PerdRF_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.PerdRF_ZColumn) = value
            End Set
        End Property

        Public ReadOnly Property PerdRF_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.PerdRF_ZColumn)) Then
                    Return dt760_005.PerdRF_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.PerdRF_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.PerdRF_ZColumn),Long)
                End If
            End Get
        End Property
        
        Public Property PerdRG_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.PerdRG_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.PerdRG_ZColumn) = value
            End Set
        End Property

        Public ReadOnly Property PerdRG_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.PerdRG_ZColumn)) Then
                    Return dt760_005.PerdRG_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.PerdRG_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.PerdRG_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' This Short flag has only the plain accessor and no Boolean overload. A null flag cell
        ''' therefore always fails the cast to Short, so the row must hold a value before it is
        ''' read.
        ''' </summary>
        Public Property FlagPerdRHOrd_Z() As Short
            Get
                Return CType(Me(Me.dt760_005.FlagPerdRHOrd_ZColumn),Short)
            End Get
            Set
                ' The parameter is already typed Short, so the value stored here always fits the
                ' flag's range.
                Me(Me.dt760_005.FlagPerdRHOrd_ZColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount paired with FlagPerdRHOrd_Z. Nothing here ties the two values together; each is
        ''' read and written on bridator own.
        ''' </summary>
        Public Property PerdRHOrd_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.PerdRHOrd_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.PerdRHOrd_ZColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The amount has the null fallback, but its flag does not. On a fresh row, reading this
        ''' with True can succeed while reading FlagPerdRHOrd_Z still throws.
        ''' </summary>
        Public ReadOnly Property PerdRHOrd_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  If IsDBNull(Me(Me.dt760_005.PerdRHOrd_ZColumn)) Then
                    Return dt760_005.PerdRHOrd_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.PerdRHOrd_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.PerdRHOrd_ZColumn),Long)
                End If
            End Get
        End Property
        
        ''' <summary>
        ''' This second Short flag sits just before its amount, like FlagPerdRHOrd_Z, and again has
        ''' only the cast-based getter.
        ''' </summary>
        Public Property FlagPerdDiCuiPiena_Z() As Short
            Get
                Return CType(Me(Me.dt760_005.FlagPerdDiCuiPiena_ZColumn),Short)
            End Get
            Set
                Me(Me.dt760_005.FlagPerdDiCuiPiena_ZColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored beside FlagPerdDiCuiPiena_Z. As with the other flag pair, no code here checks the
        ''' flag before the amount is read or written.
        ''' </summary>
        Public Property PerdDiCuiPiena_Z() As Long
            Get
                Return CType(Me(Me.dt760_005.PerdDiCuiPiena_ZColumn),Long)
            End Get
            Set
                Me(Me.dt760_005.PerdDiCuiPiena_ZColumn) = value
            End Set
        End Property

        Public ReadOnly Property PerdDiCuiPiena_Z(ByVal bolNegative as Boolean) As Long
            Get
                If bolNegative Then
                  ' A Long column gets this null handling only through its Boolean overload. The
                  ' plain property alone offers no fallback, so a new column needs both accessors
                  ' to behave like the ones above.
                  If IsDBNull(Me(Me.dt760_005.PerdDiCuiPiena_ZColumn)) Then
                    Return dt760_005.PerdDiCuiPiena_ZColumn.NegativeDefault
                  Else
                    Return CType(Me(Me.dt760_005.PerdDiCuiPiena_ZColumn),Long)
                  End If
                Else
                    Return CType(Me(Me.dt760_005.PerdDiCuiPiena_ZColumn),Long)
                End If
            End Get
        End Property
        
    End Class
    
End Class
