Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits DataSetBase

    Partial Public Class _760_004Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount exposes two properties with the same name. This read-write one takes no
        ''' argument. The read-only overload takes bolNegative. Writes go only through this one.
        ''' </summary>
        Public Property PlusvAut_daAltA_c2() As Int64
            Get
                ' Passing False makes this getter return the same value as
                ' PlusvAut_daAltA_c2(False). The other amounts follow the same pattern, so change
                ' them together if the default should differ.
                Return GetFieldlong(Me(Me.dt760_004.PlusvAut_daAltA_c2Column), Me.dt760_004.PlusvAut_daAltA_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The row value is addressed by the DataColumn object, not by bridator name, so the
                ' lookup does not depend on the name string. The name travels to SetField only as
                ' a separate argument.
                SetField(Me(Me.dt760_004.PlusvAut_daAltA_c2Column), value, Me.dt760_004.PlusvAut_daAltA_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No setter takes bolNegative, so the flag affects reading only.
        ''' </summary>
        Public ReadOnly Property PlusvAut_daAltA_c2(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag goes to GetFieldlong unchanged. This overload adds no logic of bridator own.
                Return GetFieldlong(Me(Me.dt760_004.PlusvAut_daAltA_c2Column), Me.dt760_004.PlusvAut_daAltA_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvNoRateizz_c1 and PlusvNoRateizz_c2 are separate columns, and writing one leaves the
        ''' other as it was. The same holds for the PlusvAut _c1/_c2 pair and for the PlusvRamoAz
        ''' and PlusvAut_daAltA amounts.
        ''' </summary>
        Public Property PlusvNoRateizz_c1() As Int64
            Get
                ' The getter reads the cell through the row's default indexer keyed by the
                ' DataColumn, so GetFieldlong receives the stored value itself, with the column
                ' name and the False flag beside it. How an unset cell becomes an Int64 is decided
                ' inside GetFieldlong, not in this property.
                Return GetFieldlong(Me(Me.dt760_004.PlusvNoRateizz_c1Column), Me.dt760_004.PlusvNoRateizz_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField receives three arguments in this order: the current cell value, the new
                ' Int64 and the column name. The setter does no range check or conversion of its
                ' own, so any Int64, including zero or a negative number, reaches SetField as
                ' given.
                SetField(Me(Me.dt760_004.PlusvNoRateizz_c1Column), value, Me.dt760_004.PlusvNoRateizz_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, a call with a Boolean argument can only be read. An
        ''' assignment such as PlusvNoRateizz_c1(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property PlusvNoRateizz_c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' Only the flag differs from the plain getter. The cell and the column name are
                ' taken from the same PlusvNoRateizz_c1Column, so both readings stay tied to one
                ' column.
                Return GetFieldlong(Me(Me.dt760_004.PlusvNoRateizz_c1Column), Me.dt760_004.PlusvNoRateizz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvRamoAz_c1() As Int64
            Get
                ' Each accessor evaluates Me.dt760_004 twice, once for the cell and once for the
                ' name. If that member is Nothing, the first access throws NullReferenceException
                ' before GetFieldlong is reached.
                Return GetFieldlong(Me(Me.dt760_004.PlusvRamoAz_c1Column), Me.dt760_004.PlusvRamoAz_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The cell value passed first is read before SetField runs, so SetField sees the
                ' old value next to the new one. For example, with 40 stored and 70 assigned, it
                ' receives 40, 70 and the column name.
                SetField(Me(Me.dt760_004.PlusvRamoAz_c1Column), value, Me.dt760_004.PlusvRamoAz_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvRamoAz_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.PlusvRamoAz_c1Column), Me.dt760_004.PlusvRamoAz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount is spelled out three times: in the getter, the setter and the flag overload.
        ''' When adding or renaming one, all three must name the same ...Column member, or the
        ''' overloads will read and write different cells.
        ''' </summary>
        Public Property PlusvNoRateizz_c2() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.PlusvNoRateizz_c2Column), Me.dt760_004.PlusvNoRateizz_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Assigning the same value twice still calls SetField each time, because the
                ' setter does not compare the old and new values itself.
                SetField(Me(Me.dt760_004.PlusvNoRateizz_c2Column), value, Me.dt760_004.PlusvNoRateizz_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvNoRateizz_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.PlusvNoRateizz_c2Column), Me.dt760_004.PlusvNoRateizz_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvAut_c1 and PlusvAut_c2 are addressed by two distinct DataColumn objects. Copying
        ''' one block to make the other without changing every column reference would make both
        ''' properties share a cell.
        ''' </summary>
        Public Property PlusvAut_c1() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.PlusvAut_c1Column), Me.dt760_004.PlusvAut_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The name argument is read from ColumnName on every call. A column renamed at run
                ' time passes its new name to SetField while the same cell is still written.
                SetField(Me(Me.dt760_004.PlusvAut_c1Column), value, Me.dt760_004.PlusvAut_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.PlusvAut_c1Column), Me.dt760_004.PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvAut_c2() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.PlusvAut_c2Column), Me.dt760_004.PlusvAut_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.PlusvAut_c2Column), value, Me.dt760_004.PlusvAut_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.PlusvAut_c2Column), Me.dt760_004.PlusvAut_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The contribution amounts are stored apart from the matching capital-gain amounts.
        ''' Nothing here keeps ContrAut in step with PlusvAut_c1 or PlusvAut_c2.
        ''' </summary>
        Public Property ContrAut_daAltA() As Int64
            Get
                ' ContrAut_daAltA and PlusvAut_daAltA_c2 use separate DataColumn objects, so
                ' reading or writing one never goes through the other's column.
                Return GetFieldlong(Me(Me.dt760_004.ContrAut_daAltAColumn), Me.dt760_004.ContrAut_daAltAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.ContrAut_daAltAColumn), value, Me.dt760_004.ContrAut_daAltAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAut_daAltA(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.ContrAut_daAltAColumn), Me.dt760_004.ContrAut_daAltAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrNoRateizz() As Int64
            Get
                ' A zero read here can be a stored zero or whatever GetFieldlong returns for an
                ' unset cell. The getter itself does not distinguish the two.
                Return GetFieldlong(Me(Me.dt760_004.ContrNoRateizzColumn), Me.dt760_004.ContrNoRateizzColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.ContrNoRateizzColumn), value, Me.dt760_004.ContrNoRateizzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrNoRateizz(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.ContrNoRateizzColumn), Me.dt760_004.ContrNoRateizzColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrAut() As Int64
            Get
                ' Every amount is typed Int64, so only whole numbers pass through these
                ' properties. A fractional amount such as 12.5 cannot be kept as such.
                Return GetFieldlong(Me(Me.dt760_004.ContrAutColumn), Me.dt760_004.ContrAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.ContrAutColumn), value, Me.dt760_004.ContrAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAut(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.ContrAutColumn), Me.dt760_004.ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriCompPosDivSucc() As Int64
            Get
                ' AltriCompPosDivSucc is one of the six parts listed for TotAltriCompPos. A caller
                ' that changes it here and wants the total to agree has to write the total
                ' separately.
                Return GetFieldlong(Me(Me.dt760_004.AltriCompPosDivSuccColumn), Me.dt760_004.AltriCompPosDivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.AltriCompPosDivSuccColumn), value, Me.dt760_004.AltriCompPosDivSuccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCompPosDivSucc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.AltriCompPosDivSuccColumn), Me.dt760_004.AltriCompPosDivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Terreni() As Int64
            Get
                ' Terreni and Fabbricati add no cross-writes between them. Writing 300 to Terreni
                ' and 200 to Fabbricati stores exactly those two values, and neither property
                ' reads the other.
                Return GetFieldlong(Me(Me.dt760_004.TerreniColumn), Me.dt760_004.TerreniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.TerreniColumn), value, Me.dt760_004.TerreniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Terreni(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.TerreniColumn), Me.dt760_004.TerreniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Fabbricati() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.FabbricatiColumn), Me.dt760_004.FabbricatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.FabbricatiColumn), value, Me.dt760_004.FabbricatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Fabbricati(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.FabbricatiColumn), Me.dt760_004.FabbricatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosDivAltriPF() As Int64
            Get
                ' CompPosDivAltriPF and CompPosDivAltAPF are read with the same False default as
                ' the other plain getters. Any sum over them is the caller's work, not this row's.
                Return GetFieldlong(Me(Me.dt760_004.CompPosDivAltriPFColumn), Me.dt760_004.CompPosDivAltriPFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.CompPosDivAltriPFColumn), value, Me.dt760_004.CompPosDivAltriPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosDivAltriPF(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.CompPosDivAltriPFColumn), Me.dt760_004.CompPosDivAltriPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosDivAltAPF() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.CompPosDivAltAPFColumn), Me.dt760_004.CompPosDivAltAPFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.CompPosDivAltAPFColumn), value, Me.dt760_004.CompPosDivAltAPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosDivAltAPF(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.CompPosDivAltAPFColumn), Me.dt760_004.CompPosDivAltAPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotCompPosPF is stored like any other column and is not computed here. Setting
        ''' CompPosDivAltriPF or CompPosDivAltAPF leaves it unchanged, so it keeps bridator last written
        ''' value until it is set directly. For example, writing 100 and 50 into the two parts does
        ''' not make it read 150.
        ''' </summary>
        Public Property TotCompPosPF() As Int64
            Get
                ' The getter returns the stored total as GetFieldlong gives it. It does not add
                ' the two CompPosDiv parts at read time either.
                Return GetFieldlong(Me(Me.dt760_004.TotCompPosPFColumn), Me.dt760_004.TotCompPosPFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.TotCompPosPFColumn), value, Me.dt760_004.TotCompPosPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompPosPF(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.TotCompPosPFColumn), Me.dt760_004.TotCompPosPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiliSoggEstero() As Int64
            Get
                ' UtiliSoggEstero follows the same read and write path as every other amount.
                ' Nothing in these accessors treats it differently by sign or size.
                Return GetFieldlong(Me(Me.dt760_004.UtiliSoggEsteroColumn), Me.dt760_004.UtiliSoggEsteroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.UtiliSoggEsteroColumn), value, Me.dt760_004.UtiliSoggEsteroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiliSoggEstero(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.UtiliSoggEsteroColumn), Me.dt760_004.UtiliSoggEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedditoDaTrust() As Int64
            Get
                ' A negative value written through this setter is passed to SetField unchanged.
                ' Whatever the read-only overload's flag does to it happens only when reading.
                Return GetFieldlong(Me(Me.dt760_004.RedditoDaTrustColumn), Me.dt760_004.RedditoDaTrustColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.RedditoDaTrustColumn), value, Me.dt760_004.RedditoDaTrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedditoDaTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.RedditoDaTrustColumn), Me.dt760_004.RedditoDaTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RecRetiImprese() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.RecRetiImpreseColumn), Me.dt760_004.RecRetiImpreseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_004.RecRetiImpreseColumn), value, Me.dt760_004.RecRetiImpreseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RecRetiImprese still has the flag overload, but TotAltriCompPos does not. Code that
        ''' reads every amount here with a Boolean argument has to read the total through the plain
        ''' getter.
        ''' </summary>
        Public ReadOnly Property RecRetiImprese(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_004.RecRetiImpreseColumn), Me.dt760_004.RecRetiImpreseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAltriCompPos is likewise a stored column. Writing AltriCompPosDivSucc, Terreni,
        ''' Fabbricati, UtiliSoggEstero, RedditoDaTrust or RecRetiImprese does not change it.
        ''' </summary>
        Public Property TotAltriCompPos() As Int64
            Get
                ' No bolNegative overload is declared for this total, so callers only ever get the
                ' reading with the flag set to False.
                Return GetFieldlong(Me(Me.dt760_004.TotAltriCompPosColumn), Me.dt760_004.TotAltriCompPosColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The total is stored exactly as assigned. If the six parts hold 100, 200 and four
                ' zeros, the row reads 300 here only after 300 is written, and it keeps any
                ' earlier total until then.
                SetField(Me(Me.dt760_004.TotAltriCompPosColumn), value, Me.dt760_004.TotAltriCompPosColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
