' Gives typed read and write access to the fields of one row of the 760_199 table, on top of the
' DataRowBase helpers. Each property takes its column object from dt760_199, uses that object to
' index the row (Me(column)), and passes the cell contents plus the column name to a base helper:
' GetFieldString, GetFieldShort or GetFieldlong to read, SetField to write. Text and Int16 fields
' have a single read-write property. Long fields come in pairs: a read-write property that always
' passes False as GetFieldlong's third argument, and a read-only overload that lets the caller
' choose that flag. Both forms of a pair read the same cell, so a value written through the
' read-write form is returned by either.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

#Region "760_199Row Class"

        Partial Public Class _760_199Row
            Inherits DataRowBase


            ''' <summary>
            ''' Text field: the getter passes both the current cell contents and the column name to
            ''' GetFieldString, so how a missing or DBNull value becomes a String is decided in that
            ''' base helper, not in this property.
            ''' </summary>
            Public Property S402Ass_ImprUnica() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_199.S402Ass_ImprUnicaColumn), Me.dt760_199.S402Ass_ImprUnicaColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    ' Me(column) is evaluated before SetField is called, so SetField receives the
                    ' cell's current contents, the new Value and the column name; the actual
                    ' assignment and any conversion are left to the base method.
                    Me.SetField(Me(Me.dt760_199.S402Ass_ImprUnicaColumn), Value, Me.dt760_199.S402Ass_ImprUnicaColumn.ColumnName)
                End Set
            End Property


            ''' <summary>
            ''' Int16 field read through GetFieldShort, which takes no sign flag, so unlike the Long
            ''' fields it has no read-only bolNegative overload.
            ''' </summary>
            Public Property S521Tipo() As Int16
                Get
                    ' The same S521TipoColumn object both indexes the row and supplies the name,
                    ' so renaming the column in the table definition needs no change here.
                    Return Me.GetFieldShort(Me(Me.dt760_199.S521TipoColumn), Me.dt760_199.S521TipoColumn.ColumnName)
                End Get
                Set(ByVal Value As Int16)
                    Me.SetField(Me(Me.dt760_199.S521TipoColumn), Value, Me.dt760_199.S521TipoColumn.ColumnName)
                End Set
            End Property


            ''' <summary>
            ''' First of the paired Long properties; this parameterless form is the only one of the
            ''' pair with a setter.
            ''' </summary>
            Public Property S521TotaleSpesa() As Long
                Get
                    ' The False here is hard-coded, so reading S521TotaleSpesa always gives the
                    ' same result as S521TotaleSpesa(False).
                    Return Me.GetFieldlong(Me(Me.dt760_199.S521TotaleSpesaColumn), Me.dt760_199.S521TotaleSpesaColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    ' A value stored here is the one both overloads read back, because both index
                    ' S521TotaleSpesaColumn.
                    Me.SetField(Me(Me.dt760_199.S521TotaleSpesaColumn), Value, Me.dt760_199.S521TotaleSpesaColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Read-only overload that forwards bolNegative unchanged to GetFieldlong; what the
            ''' flag does to the result is decided there. For example, S521TotaleSpesa(True) and
            ''' S521TotaleSpesa(False) read the same cell and differ only in that argument.
            ''' </summary>
            Public ReadOnly Property S521TotaleSpesa(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S521TotaleSpesaColumn), Me.dt760_199.S521TotaleSpesaColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Same read-write plus flagged read-only pairing as S521TotaleSpesa, bound to
            ''' S521SpesaSostColumn.
            ''' </summary>
            Public Property S521SpesaSost() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S521SpesaSostColumn), Me.dt760_199.S521SpesaSostColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S521SpesaSostColumn), Value, Me.dt760_199.S521SpesaSostColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Callers that want the flag applied must use this overload; the parameterless getter
            ''' cannot pass True.
            ''' </summary>
            Public ReadOnly Property S521SpesaSost(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S521SpesaSostColumn), Me.dt760_199.S521SpesaSostColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Paired Long field on S521DetrazioneColumn; the parameterless getter passes False,
            ''' exactly like its siblings.
            ''' </summary>
            Public Property S521Detrazione() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S521DetrazioneColumn), Me.dt760_199.S521DetrazioneColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S521DetrazioneColumn), Value, Me.dt760_199.S521DetrazioneColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Flagged read of the same S521Detrazione cell; it has no setter, so writes go through
            ''' the parameterless property.
            ''' </summary>
            Public ReadOnly Property S521Detrazione(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S521DetrazioneColumn), Me.dt760_199.S521DetrazioneColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Last field of the S521 block, which holds an Int16 Tipo and four paired Long
            ''' amounts.
            ''' </summary>
            Public Property S521ImpRata() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S521ImpRataColumn), Me.dt760_199.S521ImpRataColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S521ImpRataColumn), Value, Me.dt760_199.S521ImpRataColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' The bolNegative value is passed straight through, so this overload adds no logic of
            ''' its own beyond choosing the column.
            ''' </summary>
            Public ReadOnly Property S521ImpRata(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S521ImpRataColumn), Me.dt760_199.S521ImpRataColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' The S522 block repeats the S521 layout field for field (Tipo, TotaleSpesa,
            ''' SpesaSost, Detrazione, ImpRata), with each property bound to its own S522-prefixed
            ''' column object.
            ''' </summary>
            Public Property S522Tipo() As Int16
                Get
                    Return Me.GetFieldShort(Me(Me.dt760_199.S522TipoColumn), Me.dt760_199.S522TipoColumn.ColumnName)
                End Get
                Set(ByVal Value As Int16)
                    Me.SetField(Me(Me.dt760_199.S522TipoColumn), Value, Me.dt760_199.S522TipoColumn.ColumnName)
                End Set
            End Property


            ''' <summary>
            ''' Parameterless form: read with the flag fixed to False, write through SetField.
            ''' </summary>
            Public Property S522TotaleSpesa() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S522TotaleSpesaColumn), Me.dt760_199.S522TotaleSpesaColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S522TotaleSpesaColumn), Value, Me.dt760_199.S522TotaleSpesaColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Flagged read-only twin of S522TotaleSpesa, reading the same cell.
            ''' </summary>
            Public ReadOnly Property S522TotaleSpesa(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S522TotaleSpesaColumn), Me.dt760_199.S522TotaleSpesaColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Paired Long field on S522SpesaSostColumn with the same read and write path as
            ''' S521SpesaSost.
            ''' </summary>
            Public Property S522SpesaSost() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S522SpesaSostColumn), Me.dt760_199.S522SpesaSostColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S522SpesaSostColumn), Value, Me.dt760_199.S522SpesaSostColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S522SpesaSost(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S522SpesaSostColumn), Me.dt760_199.S522SpesaSostColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Paired Long field on S522DetrazioneColumn; nothing here links it to S521Detrazione
            ''' or to any total, and each is stored independently.
            ''' </summary>
            Public Property S522Detrazione() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S522DetrazioneColumn), Me.dt760_199.S522DetrazioneColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S522DetrazioneColumn), Value, Me.dt760_199.S522DetrazioneColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S522Detrazione(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S522DetrazioneColumn), Me.dt760_199.S522DetrazioneColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Closes the S522 block; getter and setter go through S522ImpRataColumn only.
            ''' </summary>
            Public Property S522ImpRata() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S522ImpRataColumn), Me.dt760_199.S522ImpRataColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S522ImpRataColumn), Value, Me.dt760_199.S522ImpRataColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S522ImpRata(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S522ImpRataColumn), Me.dt760_199.S522ImpRataColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' A single stored Long with a flagged twin; it is not computed from the S521 or S522
            ''' Detrazione values anywhere in this class, so keeping it consistent with them falls
            ''' to the callers.
            ''' </summary>
            Public Property S523TotaleDetr() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S523TotaleDetrColumn), Me.dt760_199.S523TotaleDetrColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S523TotaleDetrColumn), Value, Me.dt760_199.S523TotaleDetrColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Passes bolNegative through to GetFieldlong like every other flagged overload.
            ''' </summary>
            Public ReadOnly Property S523TotaleDetr(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S523TotaleDetrColumn), Me.dt760_199.S523TotaleDetrColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' First of five paired Long amounts in the S530 block (Beni, Personale, Ammortamenti,
            ''' AltriCosti, CostiExtra), followed by two text fields.
            ''' </summary>
            Public Property S530Beni() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530BeniColumn), Me.dt760_199.S530BeniColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S530BeniColumn), Value, Me.dt760_199.S530BeniColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S530Beni(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530BeniColumn), Me.dt760_199.S530BeniColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Same pairing on S530PersonaleColumn; the setter writes the cell that both overloads
            ''' read.
            ''' </summary>
            Public Property S530Personale() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530PersonaleColumn), Me.dt760_199.S530PersonaleColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S530PersonaleColumn), Value, Me.dt760_199.S530PersonaleColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S530Personale(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530PersonaleColumn), Me.dt760_199.S530PersonaleColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Paired Long on S530AmmortamentiColumn, read with False unless the flagged overload
            ''' is used.
            ''' </summary>
            Public Property S530Ammortamenti() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530AmmortamentiColumn), Me.dt760_199.S530AmmortamentiColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S530AmmortamentiColumn), Value, Me.dt760_199.S530AmmortamentiColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S530Ammortamenti(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530AmmortamentiColumn), Me.dt760_199.S530AmmortamentiColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Paired Long on S530AltriCostiColumn, following the same pattern as the other S530
            ''' amounts.
            ''' </summary>
            Public Property S530AltriCosti() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530AltriCostiColumn), Me.dt760_199.S530AltriCostiColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S530AltriCostiColumn), Value, Me.dt760_199.S530AltriCostiColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S530AltriCosti(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530AltriCostiColumn), Me.dt760_199.S530AltriCostiColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Last Long amount of the S530 block; both forms share S530CostiExtraColumn.
            ''' </summary>
            Public Property S530CostiExtra() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530CostiExtraColumn), Me.dt760_199.S530CostiExtraColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S530CostiExtraColumn), Value, Me.dt760_199.S530CostiExtraColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S530CostiExtra(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S530CostiExtraColumn), Me.dt760_199.S530CostiExtraColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' Text field: read through GetFieldString with no sign flag, written through the same
            ''' SetField path as the numeric fields.
            ''' </summary>
            Public Property S530CodFisForn() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_199.S530CodFisFornColumn), Me.dt760_199.S530CodFisFornColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dt760_199.S530CodFisFornColumn), Value, Me.dt760_199.S530CodFisFornColumn.ColumnName)
                End Set
            End Property


            ''' <summary>
            ''' Another text field in the S530 block; the string is handed to SetField without any
            ''' check in this class.
            ''' </summary>
            Public Property S530Comma10b() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_199.S530Comma10bColumn), Me.dt760_199.S530Comma10bColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dt760_199.S530Comma10bColumn), Value, Me.dt760_199.S530Comma10bColumn.ColumnName)
                End Set
            End Property


            ''' <summary>
            ''' S531 block begins with a paired Long field, following the same scheme as the S530
            ''' amounts.
            ''' </summary>
            Public Property S531Beni() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S531BeniColumn), Me.dt760_199.S531BeniColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S531BeniColumn), Value, Me.dt760_199.S531BeniColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property S531Beni(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S531BeniColumn), Me.dt760_199.S531BeniColumn.ColumnName, bolNegative)
                End Get
            End Property


            ''' <summary>
            ''' The getter passes False as the sign flag, like every other parameterless Long getter
            ''' in this row class, and the setter hands the current cell, the new value and
            ''' S531PersonaleColumn's name to SetField.
            ''' </summary>
            Public Overloads Property S531Personale() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_199.S531PersonaleColumn), Me.dt760_199.S531PersonaleColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dt760_199.S531PersonaleColumn), Value, Me.dt760_199.S531PersonaleColumn.ColumnName)
                End Set
            End Property

        End Class

#End Region

End Class
