' Exposes the columns of the _BIL_006 table as typed read-only properties, so callers can index a
' DataRow by column object rather than by a name string. Every property in this section returns
' its matching dc field directly, with no computation, check or side effect, and none has a
' setter. The properties fall into blocks: D-numbered amount runs with Var, Entro and Oltre
' companions, a Q_ run, guarantee runs, a Retro block, an E block, paired 01/02 figures and
' C-numbered runs. The properties keep no state of their own, so the order in which they are
' called does not matter.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data



Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_006DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' This part of the table exposes bridator DataColumn fields and nothing else. Each getter
        ''' hands back bridator field as it stands, with no check, so it yields Nothing whenever that
        ''' field holds Nothing.
        ''' </summary>
        Public ReadOnly Property D3Column() As DataColumn
            Get
                ' The getter returns the stored field and does not look the column up by name in
                ' Columns. While the field is not reassigned, each call hands back the same
                ' DataColumn instance, and row(table.D3Column) indexes the row by that object with
                ' no string match.
                Return Me.dcD3
            End Get
        End Property
        
        ''' <summary>
        ''' The order of these getters in the source says nothing about a column's Ordinal in the
        ''' table. Code that needs a given cell should pass the DataColumn itself, not a position
        ''' such as row(1), which can point at a different column.
        ''' </summary>
        Public ReadOnly Property VarD3Column() As DataColumn
            Get
                Return Me.dcVarD3
            End Get
        End Property
        
        ''' <summary>
        ''' Entro, Oltre and Oltre5 follow the Var column in every numbered run and share bridator
        ''' suffix. Together with the base and Var columns they give each run five members.
        ''' </summary>
        Public ReadOnly Property EntroD3Column() As DataColumn
            Get
                ' ReadOnly with no setter means a caller cannot change which column EntroD3Column
                ' refers to. It still gets the live DataColumn object, so setting AllowDBNull,
                ' DefaultValue or Expression on it changes the table for every user of the table.
                Return Me.dcEntroD3
            End Get
        End Property
        
        Public ReadOnly Property OltreD3Column() As DataColumn
            Get
                ' DataRow.Item(DataColumn) throws an ArgumentException when the column does not
                ' belong to the row's table. Use OltreD3Column only with rows of this table, not
                ' with rows of a copy or of another table that has a column of the same name.
                Return Me.dcOltreD3
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D3Column() As DataColumn
            Get
                ' Oltre5D3 closes the D3 run. The D4 run that follows has the same five-member
                ' shape and reads entirely different fields.
                Return Me.dcOltre5D3
            End Get
        End Property
        
        Public ReadOnly Property D4Column() As DataColumn
            Get
                ' D4 starts a new run. A value stored in a D3 cell never appears here, because
                ' each getter returns a different field.
                Return Me.dcD4
            End Get
        End Property
        
        Public ReadOnly Property VarD4Column() As DataColumn
            Get
                Return Me.dcVarD4
            End Get
        End Property
        
        Public ReadOnly Property EntroD4Column() As DataColumn
            Get
                Return Me.dcEntroD4
            End Get
        End Property
        
        Public ReadOnly Property OltreD4Column() As DataColumn
            Get
                Return Me.dcOltreD4
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D4Column() As DataColumn
            Get
                ' Under the file's Option Strict Off, a cell read through this column comes back
                ' as Object and can be assigned to a typed variable without a cast. A DBNull cell
                ' then throws InvalidCastException at that implicit conversion, so callers should
                ' test row.IsNull(table.Oltre5D4Column) first.
                Return Me.dcOltre5D4
            End Get
        End Property
        
        Public ReadOnly Property D5Column() As DataColumn
            Get
                ' The D5 run repeats the base, Var, Entro, Oltre, Oltre5 pattern. Code that builds
                ' names by pattern, such as "Var" & "D5", lands on the same members as these
                ' getters only while that pattern holds.
                Return Me.dcD5
            End Get
        End Property
        
        Public ReadOnly Property VarD5Column() As DataColumn
            Get
                Return Me.dcVarD5
            End Get
        End Property
        
        Public ReadOnly Property EntroD5Column() As DataColumn
            Get
                Return Me.dcEntroD5
            End Get
        End Property
        
        Public ReadOnly Property OltreD5Column() As DataColumn
            Get
                Return Me.dcOltreD5
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D5Column() As DataColumn
            Get
                Return Me.dcOltre5D5
            End Get
        End Property
        
        Public ReadOnly Property D6Column() As DataColumn
            Get
                ' D6 follows the plain five-member shape. The extra members begin with D7.
                Return Me.dcD6
            End Get
        End Property
        
        Public ReadOnly Property VarD6Column() As DataColumn
            Get
                Return Me.dcVarD6
            End Get
        End Property
        
        Public ReadOnly Property EntroD6Column() As DataColumn
            Get
                Return Me.dcEntroD6
            End Get
        End Property
        
        Public ReadOnly Property OltreD6Column() As DataColumn
            Get
                Return Me.dcOltreD6
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D6Column() As DataColumn
            Get
                Return Me.dcOltre5D6
            End Get
        End Property
        
        Public ReadOnly Property D7Column() As DataColumn
            Get
                ' D7 is the one run in this section whose Entro and Oltre members are split
                ' further. It has seven members instead of five.
                Return Me.dcD7
            End Get
        End Property
        
        Public ReadOnly Property VarD7Column() As DataColumn
            Get
                Return Me.dcVarD7
            End Get
        End Property
        
        Public ReadOnly Property EntroD7LeasColumn() As DataColumn
            Get
                ' EntroD7Leas and EntroD7Altri sit before EntroD7 and have fields of their own.
                ' Reading EntroD7 does not combine them, because the getter only returns
                ' dcEntroD7.
                Return Me.dcEntroD7Leas
            End Get
        End Property
        
        Public ReadOnly Property EntroD7AltriColumn() As DataColumn
            Get
                ' Whatever relation EntroD7Altri has to EntroD7Leas and EntroD7 is not kept by
                ' these getters. Writing one of the three cells leaves the other two as they were.
                Return Me.dcEntroD7Altri
            End Get
        End Property
        
        Public ReadOnly Property EntroD7Column() As DataColumn
            Get
                ' EntroD7 comes after its two split members here, while in other runs Entro
                ' follows Var directly. Code that walks the D7 run by name has to include the Leas
                ' and Altri members to reach every cell.
                Return Me.dcEntroD7
            End Get
        End Property
        
        Public ReadOnly Property OltreD7LeasColumn() As DataColumn
            Get
                ' OltreD7Leas mirrors EntroD7Leas on the Oltre side. It has its own field and is
                ' independent of OltreD7.
                Return Me.dcOltreD7Leas
            End Get
        End Property
        
        Public ReadOnly Property OltreD7AltriColumn() As DataColumn
            Get
                ' OltreD7Altri, like the Entro split, is a separate cell. Nothing here sums it
                ' with OltreD7Leas.
                Return Me.dcOltreD7Altri
            End Get
        End Property
        
        Public ReadOnly Property OltreD7Column() As DataColumn
            Get
                ' OltreD7 is read as stored. It is not derived from the Leas and Altri cells above
                ' it.
                Return Me.dcOltreD7
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D7Column() As DataColumn
            Get
                ' Oltre5D7 has no Leas or Altri split. This brings the D7 run to seven members:
                ' base, Var, two Entro parts plus Entro, and two Oltre parts plus Oltre, before
                ' Oltre5.
                Return Me.dcOltre5D7
            End Get
        End Property
        
        Public ReadOnly Property D8Column() As DataColumn
            Get
                ' D8 returns to the plain five-member shape used by D3 to D6.
                Return Me.dcD8
            End Get
        End Property
        
        Public ReadOnly Property VarD8Column() As DataColumn
            Get
                Return Me.dcVarD8
            End Get
        End Property
        
        Public ReadOnly Property EntroD8Column() As DataColumn
            Get
                Return Me.dcEntroD8
            End Get
        End Property
        
        Public ReadOnly Property OltreD8Column() As DataColumn
            Get
                Return Me.dcOltreD8
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D8Column() As DataColumn
            Get
                Return Me.dcOltre5D8
            End Get
        End Property
        
        Public ReadOnly Property D9Column() As DataColumn
            Get
                ' D9 keeps the five-member shape. Only the digit in the name separates its getters
                ' from the other runs.
                Return Me.dcD9
            End Get
        End Property
        
        Public ReadOnly Property VarD9Column() As DataColumn
            Get
                Return Me.dcVarD9
            End Get
        End Property
        
        Public ReadOnly Property EntroD9Column() As DataColumn
            Get
                Return Me.dcEntroD9
            End Get
        End Property
        
        Public ReadOnly Property OltreD9Column() As DataColumn
            Get
                Return Me.dcOltreD9
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D9Column() As DataColumn
            Get
                Return Me.dcOltre5D9
            End Get
        End Property
        
        Public ReadOnly Property D10Column() As DataColumn
            Get
                ' D10 is a two-digit run. Code that builds column names from an index should
                ' format 10 as "10", not "010", to reach these members.
                Return Me.dcD10
            End Get
        End Property
        
        Public ReadOnly Property VarD10Column() As DataColumn
            Get
                Return Me.dcVarD10
            End Get
        End Property
        
        Public ReadOnly Property EntroD10Column() As DataColumn
            Get
                Return Me.dcEntroD10
            End Get
        End Property
        
        Public ReadOnly Property OltreD10Column() As DataColumn
            Get
                Return Me.dcOltreD10
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D10Column() As DataColumn
            Get
                Return Me.dcOltre5D10
            End Get
        End Property
        
        Public ReadOnly Property D11Column() As DataColumn
            Get
                ' D11 is the run that D11b shadows by name. The two share the prefix D11 but read
                ' different fields.
                Return Me.dcD11
            End Get
        End Property
        
        Public ReadOnly Property VarD11Column() As DataColumn
            Get
                Return Me.dcVarD11
            End Get
        End Property
        
        Public ReadOnly Property EntroD11Column() As DataColumn
            Get
                Return Me.dcEntroD11
            End Get
        End Property
        
        Public ReadOnly Property OltreD11Column() As DataColumn
            Get
                Return Me.dcOltreD11
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D11Column() As DataColumn
            Get
                ' Oltre5D11 closes D11. The D11b run that follows is not a sub-run of it.
                Return Me.dcOltre5D11
            End Get
        End Property
        
        ''' <summary>
        ''' D11b is a run of bridator own with five separate fields. It shares no storage with the
        ''' D11 run, so a value written to one never shows in the other.
        ''' </summary>
        Public ReadOnly Property D11bColumn() As DataColumn
            Get
                ' A name built as "D11" & suffix reaches the D11 run; to reach this run the name
                ' must carry the "b" between the digits and the suffix, as in VarD11b.
                Return Me.dcD11b
            End Get
        End Property
        
        Public ReadOnly Property VarD11bColumn() As DataColumn
            Get
                Return Me.dcVarD11b
            End Get
        End Property
        
        Public ReadOnly Property EntroD11bColumn() As DataColumn
            Get
                Return Me.dcEntroD11b
            End Get
        End Property
        
        Public ReadOnly Property OltreD11bColumn() As DataColumn
            Get
                Return Me.dcOltreD11b
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D11bColumn() As DataColumn
            Get
                ' Oltre5D11b ends the D11b run. The numbered runs resume with D12.
                Return Me.dcOltre5D11b
            End Get
        End Property
        
        Public ReadOnly Property D12Column() As DataColumn
            Get
                ' D12 is the second run in this section with extra members. Its two extra members
                ' come after Oltre5D12 rather than splitting Entro or Oltre.
                Return Me.dcD12
            End Get
        End Property
        
        Public ReadOnly Property VarD12Column() As DataColumn
            Get
                Return Me.dcVarD12
            End Get
        End Property
        
        Public ReadOnly Property EntroD12Column() As DataColumn
            Get
                Return Me.dcEntroD12
            End Get
        End Property
        
        Public ReadOnly Property OltreD12Column() As DataColumn
            Get
                Return Me.dcOltreD12
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D12Column() As DataColumn
            Get
                ' After Oltre5D12 the run continues with D12DaContab and D12DaImposte. This gives
                ' D12 seven members.
                Return Me.dcOltre5D12
            End Get
        End Property
        
        Public ReadOnly Property D12DaContabColumn() As DataColumn
            Get
                ' D12DaContab is a separate cell from D12. The getter does not compare the two or
                ' derive either from the other.
                Return Me.dcD12DaContab
            End Get
        End Property
        
        Public ReadOnly Property D12DaImposteColumn() As DataColumn
            Get
                ' D12DaImposte is the second extra member of D12. Like D12DaContab, it is read as
                ' stored, with no link to D12 kept here.
                Return Me.dcD12DaImposte
            End Get
        End Property
        
        Public ReadOnly Property D13Column() As DataColumn
            Get
                ' D13 returns to the plain five-member shape.
                Return Me.dcD13
            End Get
        End Property
        
        Public ReadOnly Property VarD13Column() As DataColumn
            Get
                Return Me.dcVarD13
            End Get
        End Property
        
        Public ReadOnly Property EntroD13Column() As DataColumn
            Get
                Return Me.dcEntroD13
            End Get
        End Property
        
        Public ReadOnly Property OltreD13Column() As DataColumn
            Get
                Return Me.dcOltreD13
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D13Column() As DataColumn
            Get
                ' Oltre5D13 closes D13. D14 is the last numbered amount run before the unnumbered
                ' D run.
                Return Me.dcOltre5D13
            End Get
        End Property
        
        Public ReadOnly Property D14Column() As DataColumn
            Get
                Return Me.dcD14
            End Get
        End Property
        
        Public ReadOnly Property VarD14Column() As DataColumn
            Get
                Return Me.dcVarD14
            End Get
        End Property
        
        Public ReadOnly Property EntroD14Column() As DataColumn
            Get
                Return Me.dcEntroD14
            End Get
        End Property
        
        Public ReadOnly Property OltreD14Column() As DataColumn
            Get
                Return Me.dcOltreD14
            End Get
        End Property
        
        Public ReadOnly Property Oltre5D14Column() As DataColumn
            Get
                ' Oltre5D14 closes the last numbered run. Code looping over the numbered runs in
                ' this section covers D3 to D14 plus D11b.
                Return Me.dcOltre5D14
            End Get
        End Property
        
        ''' <summary>
        ''' DColumn and bridator Var, Entro, Oltre and Oltre5 companions carry no number. They follow
        ''' D14 in the same five-member shape but use fields of their own. This class does not
        ''' tie them to the numbered runs.
        ''' </summary>
        Public ReadOnly Property DColumn() As DataColumn
            Get
                ' DColumn reads dcD, which is distinct from every numbered dcD field. A loop that
                ' builds names as "D" & n never reaches it, because it has no digit.
                Return Me.dcD
            End Get
        End Property
        
        Public ReadOnly Property VarDColumn() As DataColumn
            Get
                Return Me.dcVarD
            End Get
        End Property
        
        Public ReadOnly Property EntroDColumn() As DataColumn
            Get
                Return Me.dcEntroD
            End Get
        End Property
        
        Public ReadOnly Property OltreDColumn() As DataColumn
            Get
                Return Me.dcOltreD
            End Get
        End Property
        
        Public ReadOnly Property Oltre5DColumn() As DataColumn
            Get
                ' Oltre5D completes the unnumbered run. The comment column that follows is tied by
                ' name to VarD only.
                Return Me.dcOltre5D
            End Get
        End Property
        
        Public ReadOnly Property CommentoVarDColumn() As DataColumn
            Get
                ' CommentoVarD sits at the end of the amount block, before the area block's Intro
                ' column. It is the one Commento here whose name carries a Var prefix.
                Return Me.dcCommentoVarD
            End Get
        End Property
        
        ''' <summary>
        ''' Intro and Commento columns bracket each group from here on. Each is a single member
        ''' with no suffix run of bridator own.
        ''' </summary>
        Public ReadOnly Property IntroDAreaGeoColumn() As DataColumn
            Get
                ' IntroDAreaGeo opens the Q_ block, whose members carry a Q_ prefix and a D number
                ' each.
                Return Me.dcIntroDAreaGeo
            End Get
        End Property
        
        Public ReadOnly Property Q_D1Column() As DataColumn
            Get
                ' The Q_ run starts at D1, while the amount runs in this section start at D3. A
                ' single index shared between the two blocks therefore does not line up member for
                ' member.
                Return Me.dcQ_D1
            End Get
        End Property
        
        Public ReadOnly Property Q_D2Column() As DataColumn
            Get
                Return Me.dcQ_D2
            End Get
        End Property
        
        Public ReadOnly Property Q_D3GeoColumn() As DataColumn
            Get
                ' The third Q_ member is Q_D3Geo, not Q_D3. A name built as "Q_D" & 3 reaches
                ' Q_D3Column in the FinaSoci block instead of this one.
                Return Me.dcQ_D3Geo
            End Get
        End Property
        
        Public ReadOnly Property Q_D4Column() As DataColumn
            Get
                Return Me.dcQ_D4
            End Get
        End Property
        
        Public ReadOnly Property Q_D5Column() As DataColumn
            Get
                Return Me.dcQ_D5
            End Get
        End Property
        
        Public ReadOnly Property Q_D6Column() As DataColumn
            Get
                Return Me.dcQ_D6
            End Get
        End Property
        
        Public ReadOnly Property Q_D7Column() As DataColumn
            Get
                Return Me.dcQ_D7
            End Get
        End Property
        
        Public ReadOnly Property Q_D8Column() As DataColumn
            Get
                Return Me.dcQ_D8
            End Get
        End Property
        
        Public ReadOnly Property Q_D9Column() As DataColumn
            Get
                Return Me.dcQ_D9
            End Get
        End Property
        
        Public ReadOnly Property Q_D10Column() As DataColumn
            Get
                Return Me.dcQ_D10
            End Get
        End Property
        
        Public ReadOnly Property Q_D11Column() As DataColumn
            Get
                Return Me.dcQ_D11
            End Get
        End Property
        
        ''' <summary>
        ''' Q_D11b sits between Q_D11 and Q_D12, so the Q_ block covers the same D11b item as the
        ''' amount runs.
        ''' </summary>
        Public ReadOnly Property Q_D11bColumn() As DataColumn
            Get
                Return Me.dcQ_D11b
            End Get
        End Property
        
        Public ReadOnly Property Q_D12Column() As DataColumn
            Get
                Return Me.dcQ_D12
            End Get
        End Property
        
        Public ReadOnly Property Q_D13Column() As DataColumn
            Get
                Return Me.dcQ_D13
            End Get
        End Property
        
        Public ReadOnly Property Q_D14Column() As DataColumn
            Get
                ' Q_D14 is the last Q_ member. The Q_ block has no unnumbered Q_D member.
                Return Me.dcQ_D14
            End Get
        End Property
        
        Public ReadOnly Property CommentoDAreaGeoColumn() As DataColumn
            Get
                ' CommentoDAreaGeo closes the Q_ block that IntroDAreaGeo opens. It is a single
                ' column, not a run.
                Return Me.dcCommentoDAreaGeo
            End Get
        End Property
        
        Public ReadOnly Property IntroDGaranzieColumn() As DataColumn
            Get
                ' IntroDGaranzie opens the guarantee block. There, each D number has five members:
                ' Ipoteche, Pegni, Privilegi, TotGara and NoGara.
                Return Me.dcIntroDGaranzie
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD1Column() As DataColumn
            Get
                ' The guarantee runs start at D1, like the Q_ run and unlike the amount runs. Each
                ' run uses its own five fields.
                Return Me.dcIpotecheD1
            End Get
        End Property
        
        Public ReadOnly Property PegniD1Column() As DataColumn
            Get
                Return Me.dcPegniD1
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD1Column() As DataColumn
            Get
                Return Me.dcPrivilegiD1
            End Get
        End Property
        
        ''' <summary>
        ''' TotGaraD1 is returned as stored. The getter does not add IpotecheD1, PegniD1 and
        ''' PrivilegiD1, so any total kept in this cell comes from whatever wrote it.
        ''' </summary>
        Public ReadOnly Property TotGaraD1Column() As DataColumn
            Get
                Return Me.dcTotGaraD1
            End Get
        End Property
        
        ''' <summary>
        ''' NoGaraD1 closes the D1 guarantee run. The getter ties it to no other member of the run.
        ''' </summary>
        Public ReadOnly Property NoGaraD1Column() As DataColumn
            Get
                Return Me.dcNoGaraD1
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD2Column() As DataColumn
            Get
                Return Me.dcIpotecheD2
            End Get
        End Property
        
        Public ReadOnly Property PegniD2Column() As DataColumn
            Get
                Return Me.dcPegniD2
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD2Column() As DataColumn
            Get
                Return Me.dcPrivilegiD2
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD2Column() As DataColumn
            Get
                Return Me.dcTotGaraD2
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD2Column() As DataColumn
            Get
                ' NoGaraD2 ends D2. Each guarantee run from D3 to D14 repeats the five members
                ' with its own digit.
                Return Me.dcNoGaraD2
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD3Column() As DataColumn
            Get
                Return Me.dcIpotecheD3
            End Get
        End Property
        
        Public ReadOnly Property PegniD3Column() As DataColumn
            Get
                Return Me.dcPegniD3
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD3Column() As DataColumn
            Get
                Return Me.dcPrivilegiD3
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD3Column() As DataColumn
            Get
                Return Me.dcTotGaraD3
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD3Column() As DataColumn
            Get
                Return Me.dcNoGaraD3
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD4Column() As DataColumn
            Get
                Return Me.dcIpotecheD4
            End Get
        End Property
        
        Public ReadOnly Property PegniD4Column() As DataColumn
            Get
                Return Me.dcPegniD4
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD4Column() As DataColumn
            Get
                Return Me.dcPrivilegiD4
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD4Column() As DataColumn
            Get
                Return Me.dcTotGaraD4
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD4Column() As DataColumn
            Get
                Return Me.dcNoGaraD4
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD5Column() As DataColumn
            Get
                Return Me.dcIpotecheD5
            End Get
        End Property
        
        Public ReadOnly Property PegniD5Column() As DataColumn
            Get
                Return Me.dcPegniD5
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD5Column() As DataColumn
            Get
                Return Me.dcPrivilegiD5
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD5Column() As DataColumn
            Get
                Return Me.dcTotGaraD5
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD5Column() As DataColumn
            Get
                Return Me.dcNoGaraD5
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD6Column() As DataColumn
            Get
                Return Me.dcIpotecheD6
            End Get
        End Property
        
        Public ReadOnly Property PegniD6Column() As DataColumn
            Get
                Return Me.dcPegniD6
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD6Column() As DataColumn
            Get
                Return Me.dcPrivilegiD6
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD6Column() As DataColumn
            Get
                Return Me.dcTotGaraD6
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD6Column() As DataColumn
            Get
                Return Me.dcNoGaraD6
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD7Column() As DataColumn
            Get
                Return Me.dcIpotecheD7
            End Get
        End Property
        
        Public ReadOnly Property PegniD7Column() As DataColumn
            Get
                Return Me.dcPegniD7
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD7Column() As DataColumn
            Get
                Return Me.dcPrivilegiD7
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD7Column() As DataColumn
            Get
                Return Me.dcTotGaraD7
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD7Column() As DataColumn
            Get
                ' NoGaraD7 has no Leas or Altri split here. In the guarantee block, D7 keeps the
                ' plain five-member shape, unlike its amount run.
                Return Me.dcNoGaraD7
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD8Column() As DataColumn
            Get
                Return Me.dcIpotecheD8
            End Get
        End Property
        
        Public ReadOnly Property PegniD8Column() As DataColumn
            Get
                Return Me.dcPegniD8
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD8Column() As DataColumn
            Get
                Return Me.dcPrivilegiD8
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD8Column() As DataColumn
            Get
                Return Me.dcTotGaraD8
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD8Column() As DataColumn
            Get
                Return Me.dcNoGaraD8
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD9Column() As DataColumn
            Get
                Return Me.dcIpotecheD9
            End Get
        End Property
        
        Public ReadOnly Property PegniD9Column() As DataColumn
            Get
                Return Me.dcPegniD9
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD9Column() As DataColumn
            Get
                Return Me.dcPrivilegiD9
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD9Column() As DataColumn
            Get
                Return Me.dcTotGaraD9
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD9Column() As DataColumn
            Get
                Return Me.dcNoGaraD9
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD10Column() As DataColumn
            Get
                Return Me.dcIpotecheD10
            End Get
        End Property
        
        Public ReadOnly Property PegniD10Column() As DataColumn
            Get
                Return Me.dcPegniD10
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD10Column() As DataColumn
            Get
                Return Me.dcPrivilegiD10
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD10Column() As DataColumn
            Get
                Return Me.dcTotGaraD10
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD10Column() As DataColumn
            Get
                Return Me.dcNoGaraD10
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD11Column() As DataColumn
            Get
                Return Me.dcIpotecheD11
            End Get
        End Property
        
        Public ReadOnly Property PegniD11Column() As DataColumn
            Get
                Return Me.dcPegniD11
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD11Column() As DataColumn
            Get
                Return Me.dcPrivilegiD11
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD11Column() As DataColumn
            Get
                Return Me.dcTotGaraD11
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD11Column() As DataColumn
            Get
                Return Me.dcNoGaraD11
            End Get
        End Property
        
        ''' <summary>
        ''' The D11b run here sits between D11 and D12, matching bridator place in the amount and Q_
        ''' blocks.
        ''' </summary>
        Public ReadOnly Property IpotecheD11bColumn() As DataColumn
            Get
                ' IpotecheD11b opens the D11b guarantee run. It is separate from IpotecheD11.
                Return Me.dcIpotecheD11b
            End Get
        End Property
        
        Public ReadOnly Property PegniD11bColumn() As DataColumn
            Get
                Return Me.dcPegniD11b
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD11bColumn() As DataColumn
            Get
                Return Me.dcPrivilegiD11b
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD11bColumn() As DataColumn
            Get
                Return Me.dcTotGaraD11b
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD11bColumn() As DataColumn
            Get
                ' NoGaraD11b closes the D11b guarantee run.
                Return Me.dcNoGaraD11b
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD12Column() As DataColumn
            Get
                Return Me.dcIpotecheD12
            End Get
        End Property
        
        Public ReadOnly Property PegniD12Column() As DataColumn
            Get
                Return Me.dcPegniD12
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD12Column() As DataColumn
            Get
                Return Me.dcPrivilegiD12
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD12Column() As DataColumn
            Get
                Return Me.dcTotGaraD12
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD12Column() As DataColumn
            Get
                Return Me.dcNoGaraD12
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD13Column() As DataColumn
            Get
                Return Me.dcIpotecheD13
            End Get
        End Property
        
        Public ReadOnly Property PegniD13Column() As DataColumn
            Get
                Return Me.dcPegniD13
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD13Column() As DataColumn
            Get
                Return Me.dcPrivilegiD13
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD13Column() As DataColumn
            Get
                Return Me.dcTotGaraD13
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD13Column() As DataColumn
            Get
                Return Me.dcNoGaraD13
            End Get
        End Property
        
        Public ReadOnly Property IpotecheD14Column() As DataColumn
            Get
                Return Me.dcIpotecheD14
            End Get
        End Property
        
        Public ReadOnly Property PegniD14Column() As DataColumn
            Get
                Return Me.dcPegniD14
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiD14Column() As DataColumn
            Get
                Return Me.dcPrivilegiD14
            End Get
        End Property
        
        Public ReadOnly Property TotGaraD14Column() As DataColumn
            Get
                Return Me.dcTotGaraD14
            End Get
        End Property
        
        Public ReadOnly Property NoGaraD14Column() As DataColumn
            Get
                ' NoGaraD14 ends the last numbered guarantee run.
                Return Me.dcNoGaraD14
            End Get
        End Property
        
        ''' <summary>
        ''' The unnumbered D run here follows D14. Bridator fields are separate from every numbered
        ''' run.
        ''' </summary>
        Public ReadOnly Property IpotecheDColumn() As DataColumn
            Get
                ' IpotecheD opens the unnumbered guarantee run. DAbb then follows it with the same
                ' five members.
                Return Me.dcIpotecheD
            End Get
        End Property
        
        Public ReadOnly Property PegniDColumn() As DataColumn
            Get
                Return Me.dcPegniD
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiDColumn() As DataColumn
            Get
                Return Me.dcPrivilegiD
            End Get
        End Property
        
        Public ReadOnly Property TotGaraDColumn() As DataColumn
            Get
                Return Me.dcTotGaraD
            End Get
        End Property
        
        Public ReadOnly Property NoGaraDColumn() As DataColumn
            Get
                Return Me.dcNoGaraD
            End Get
        End Property
        
        Public ReadOnly Property IpotecheDAbbColumn() As DataColumn
            Get
                ' The DAbb run repeats the five guarantee members with the suffix DAbb. It reads
                ' its own fields, distinct from the D run above it.
                Return Me.dcIpotecheDAbb
            End Get
        End Property
        
        Public ReadOnly Property PegniDAbbColumn() As DataColumn
            Get
                Return Me.dcPegniDAbb
            End Get
        End Property
        
        Public ReadOnly Property PrivilegiDAbbColumn() As DataColumn
            Get
                Return Me.dcPrivilegiDAbb
            End Get
        End Property
        
        Public ReadOnly Property TotGaraDAbbColumn() As DataColumn
            Get
                Return Me.dcTotGaraDAbb
            End Get
        End Property
        
        Public ReadOnly Property NoGaraDAbbColumn() As DataColumn
            Get
                ' NoGaraDAbb is the last guarantee member before CommentoDGaranzie closes the
                ' block.
                Return Me.dcNoGaraDAbb
            End Get
        End Property
        
        Public ReadOnly Property CommentoDGaranzieColumn() As DataColumn
            Get
                ' CommentoDGaranzie closes the block that IntroDGaranzie opens.
                Return Me.dcCommentoDGaranzie
            End Get
        End Property
        
        Public ReadOnly Property IntroDRetroColumn() As DataColumn
            Get
                ' IntroDRetro opens a block of single DRetro columns rather than numbered runs.
                Return Me.dcIntroDRetro
            End Get
        End Property
        
        Public ReadOnly Property DRetroBancheColumn() As DataColumn
            Get
                ' The DRetro members have no Var, Entro or Oltre companions. Each is one column,
                ' read as stored.
                Return Me.dcDRetroBanche
            End Get
        End Property
        
        Public ReadOnly Property DRetroAlFinColumn() As DataColumn
            Get
                Return Me.dcDRetroAlFin
            End Get
        End Property
        
        Public ReadOnly Property DRetroVsFoColumn() As DataColumn
            Get
                Return Me.dcDRetroVsFo
            End Get
        End Property
        
        Public ReadOnly Property DRetroVsContrColumn() As DataColumn
            Get
                Return Me.dcDRetroVsContr
            End Get
        End Property
        
        Public ReadOnly Property DRetroVsCollColumn() As DataColumn
            Get
                Return Me.dcDRetroVsColl
            End Get
        End Property
        
        Public ReadOnly Property DRetroVsAntiColumn() As DataColumn
            Get
                Return Me.dcDRetroVsAnti
            End Get
        End Property
        
        Public ReadOnly Property DRetroVsConControllColumn() As DataColumn
            Get
                Return Me.dcDRetroVsConControll
            End Get
        End Property
        
        Public ReadOnly Property DRetroAltriColumn() As DataColumn
            Get
                Return Me.dcDRetroAltri
            End Get
        End Property
        
        ''' <summary>
        ''' DRetroTotale is returned as stored. No getter here adds up the other DRetro columns, so
        ''' whatever keeps the total in line with them is not in this property.
        ''' </summary>
        Public ReadOnly Property DRetroTotaleColumn() As DataColumn
            Get
                Return Me.dcDRetroTotale
            End Get
        End Property
        
        Public ReadOnly Property CommentoDRetroColumn() As DataColumn
            Get
                ' CommentoDRetro closes the DRetro block.
                Return Me.dcCommentoDRetro
            End Get
        End Property
        
        Public ReadOnly Property IntroFinaSociColumn() As DataColumn
            Get
                ' IntroFinaSoci opens a short block of Q_D3, QuotaPostSca and CommentoFinaSoci.
                Return Me.dcIntroFinaSoci
            End Get
        End Property
        
        ''' <summary>
        ''' Q_D3Column returns dcQ_D3. It is kept apart from the Q_D3Geo getter in the Q_ block,
        ''' and each returns bridator own field.
        ''' </summary>
        Public ReadOnly Property Q_D3Column() As DataColumn
            Get
                ' Q_D3 belongs to the FinaSoci block. Building the name "Q_D3" reaches this
                ' column, not the Q_D3Geo member of the area block.
                Return Me.dcQ_D3
            End Get
        End Property
        
        Public ReadOnly Property QuotaPostScaColumn() As DataColumn
            Get
                ' QuotaPostSca is a single column with no Var or Q_ partner in this section.
                Return Me.dcQuotaPostSca
            End Get
        End Property
        
        Public ReadOnly Property CommentoFinaSociColumn() As DataColumn
            Get
                ' CommentoFinaSoci closes the FinaSoci block.
                Return Me.dcCommentoFinaSoci
            End Get
        End Property
        
        Public ReadOnly Property CommentoDColumn() As DataColumn
            Get
                ' CommentoD follows all the D blocks. It is separate from CommentoVarD and from
                ' the Commento column of each D sub-block.
                Return Me.dcCommentoD
            End Get
        End Property
        
        Public ReadOnly Property IntroEColumn() As DataColumn
            Get
                ' IntroE opens the E block. The block mixes X and VarX pairs with Q_ members.
                Return Me.dcIntroE
            End Get
        End Property
        
        Public ReadOnly Property RateiColumn() As DataColumn
            Get
                ' Ratei has a Var partner but no Entro or Oltre members, unlike the D runs.
                Return Me.dcRatei
            End Get
        End Property
        
        Public ReadOnly Property VarRateiColumn() As DataColumn
            Get
                ' VarRatei pairs with Ratei by name only. The two getters return separate fields
                ' and compute nothing from each other.
                Return Me.dcVarRatei
            End Get
        End Property
        
        Public ReadOnly Property AltriRiscColumn() As DataColumn
            Get
                Return Me.dcAltriRisc
            End Get
        End Property
        
        Public ReadOnly Property VarAltriRiscColumn() As DataColumn
            Get
                Return Me.dcVarAltriRisc
            End Get
        End Property
        
        ''' <summary>
        ''' E is a single column. VarE and Q_E below pair with it by name.
        ''' </summary>
        Public ReadOnly Property EColumn() As DataColumn
            Get
                Return Me.dcE
            End Get
        End Property
        
        Public ReadOnly Property Q_EColumn() As DataColumn
            Get
                ' Q_E sits between E and VarE, so the E members do not follow the base-then-Var
                ' order of the D runs.
                Return Me.dcQ_E
            End Get
        End Property
        
        Public ReadOnly Property VarEColumn() As DataColumn
            Get
                Return Me.dcVarE
            End Get
        End Property
        
        Public ReadOnly Property IncludiDettEColumn() As DataColumn
            Get
                ' IncludiDettE is a single column. Nothing in this getter reads or acts on its
                ' value.
                Return Me.dcIncludiDettE
            End Get
        End Property
        
        Public ReadOnly Property TotDettEColumn() As DataColumn
            Get
                ' TotDettE is returned as stored, not computed from other E columns.
                Return Me.dcTotDettE
            End Get
        End Property
        
        Public ReadOnly Property Q_TotDettEColumn() As DataColumn
            Get
                ' Q_TotDettE pairs with TotDettE by name, in the same way that Q_E pairs with E.
                Return Me.dcQ_TotDettE
            End Get
        End Property
        
        Public ReadOnly Property CommentoEColumn() As DataColumn
            Get
                ' CommentoE closes the E block.
                Return Me.dcCommentoE
            End Get
        End Property
        
        Public ReadOnly Property CommentoPassivoColumn() As DataColumn
            Get
                Return Me.dcCommentoPassivo
            End Get
        End Property
        
        Public ReadOnly Property CommentoCOColumn() As DataColumn
            Get
                ' CommentoCO follows CommentoPassivo. The paired 01/02 columns start right after
                ' it.
                Return Me.dcCommentoCO
            End Get
        End Property
        
        Public ReadOnly Property CapSoc01Column() As DataColumn
            Get
                ' The columns from here on come mostly in 01 and 02 pairs. A name built as base &
                ' "01" or base & "02" reaches each pair.
                Return Me.dcCapSoc01
            End Get
        End Property
        
        Public ReadOnly Property CapSoc02Column() As DataColumn
            Get
                Return Me.dcCapSoc02
            End Get
        End Property
        
        Public ReadOnly Property RisLeg01Column() As DataColumn
            Get
                Return Me.dcRisLeg01
            End Get
        End Property
        
        Public ReadOnly Property RisLeg02Column() As DataColumn
            Get
                Return Me.dcRisLeg02
            End Get
        End Property
        
        Public ReadOnly Property AltreRis01Column() As DataColumn
            Get
                Return Me.dcAltreRis01
            End Get
        End Property
        
        Public ReadOnly Property AltreRis02Column() As DataColumn
            Get
                Return Me.dcAltreRis02
            End Get
        End Property
        
        Public ReadOnly Property UtPerd01Column() As DataColumn
            Get
                Return Me.dcUtPerd01
            End Get
        End Property
        
        Public ReadOnly Property UtPerd02Column() As DataColumn
            Get
                Return Me.dcUtPerd02
            End Get
        End Property
        
        Public ReadOnly Property RisNetto01Column() As DataColumn
            Get
                Return Me.dcRisNetto01
            End Get
        End Property
        
        Public ReadOnly Property RisNetto02Column() As DataColumn
            Get
                Return Me.dcRisNetto02
            End Get
        End Property
        
        Public ReadOnly Property PatrNettoTer02Column() As DataColumn
            Get
                ' PatrNettoTer02 has no 01 partner in this section. Code that pairs names by
                ' swapping 01 and 02 has to treat it on its own.
                Return Me.dcPatrNettoTer02
            End Get
        End Property
        
        Public ReadOnly Property Totale01Column() As DataColumn
            Get
                ' Totale01 and Totale02 are read as stored. No getter here adds the CapSoc,
                ' RisLeg, AltreRis, UtPerd or RisNetto cells into them.
                Return Me.dcTotale01
            End Get
        End Property
        
        Public ReadOnly Property Totale02Column() As DataColumn
            Get
                Return Me.dcTotale02
            End Get
        End Property
        
        Public ReadOnly Property ElimPartCons01Column() As DataColumn
            Get
                ' The Elim columns form a group of 01/02 pairs, each with its own field.
                ' ElimPartCons comes first, then ElimDiffVal, ElimDiv and ElimCess.
                Return Me.dcElimPartCons01
            End Get
        End Property
        
        Public ReadOnly Property ElimPartCons02Column() As DataColumn
            Get
                Return Me.dcElimPartCons02
            End Get
        End Property
        
        Public ReadOnly Property ElimDiffVal01Column() As DataColumn
            Get
                Return Me.dcElimDiffVal01
            End Get
        End Property
        
        Public ReadOnly Property ElimDiffVal02Column() As DataColumn
            Get
                Return Me.dcElimDiffVal02
            End Get
        End Property
        
        Public ReadOnly Property ElimDiv01Column() As DataColumn
            Get
                Return Me.dcElimDiv01
            End Get
        End Property
        
        Public ReadOnly Property ElimDiv02Column() As DataColumn
            Get
                Return Me.dcElimDiv02
            End Get
        End Property
        
        Public ReadOnly Property ElimCess01Column() As DataColumn
            Get
                Return Me.dcElimCess01
            End Get
        End Property
        
        Public ReadOnly Property ElimCess02Column() As DataColumn
            Get
                Return Me.dcElimCess02
            End Get
        End Property
        
        Public ReadOnly Property AltreVar01Column() As DataColumn
            Get
                Return Me.dcAltreVar01
            End Get
        End Property
        
        Public ReadOnly Property AltreVar02Column() As DataColumn
            Get
                Return Me.dcAltreVar02
            End Get
        End Property
        
        Public ReadOnly Property ArrEuro01Column() As DataColumn
            Get
                ' ArrEuro01 is a single stored cell. Nothing here rounds it or computes it.
                Return Me.dcArrEuro01
            End Get
        End Property
        
        Public ReadOnly Property ArrEuro02Column() As DataColumn
            Get
                Return Me.dcArrEuro02
            End Get
        End Property
        
        ''' <summary>
        ''' PatrNetto01 and PatrNetto02 are distinct from PatrNettoTer02. Each returns bridator own
        ''' field.
        ''' </summary>
        Public ReadOnly Property PatrNetto01Column() As DataColumn
            Get
                ' PatrNetto01 opens a pair that is separate from the earlier Totale and
                ' PatrNettoTer02 columns.
                Return Me.dcPatrNetto01
            End Get
        End Property
        
        Public ReadOnly Property PatrNetto02Column() As DataColumn
            Get
                Return Me.dcPatrNetto02
            End Get
        End Property
        
        Public ReadOnly Property BilConsolidato01Column() As DataColumn
            Get
                ' BilConsolidato01 and BilConsolidato02 are the last 01/02 pair before the C runs.
                Return Me.dcBilConsolidato01
            End Get
        End Property
        
        Public ReadOnly Property BilConsolidato02Column() As DataColumn
            Get
                Return Me.dcBilConsolidato02
            End Get
        End Property
        
        Public ReadOnly Property SaldoIniC1Column() As DataColumn
            Get
                ' SaldoIniC1 opens the C1 run of ten members, from SaldoIni to SaldoChiu, in a
                ' fixed order. The C2 to C5 runs reuse that order.
                Return Me.dcSaldoIniC1
            End Get
        End Property
        
        Public ReadOnly Property AumCapSocC1Column() As DataColumn
            Get
                Return Me.dcAumCapSocC1
            End Get
        End Property
        
        Public ReadOnly Property VersamAziC1Column() As DataColumn
            Get
                Return Me.dcVersamAziC1
            End Get
        End Property
        
        Public ReadOnly Property PerdEsPreC1Column() As DataColumn
            Get
                Return Me.dcPerdEsPreC1
            End Get
        End Property
        
        Public ReadOnly Property PerdEsCorC1Column() As DataColumn
            Get
                Return Me.dcPerdEsCorC1
            End Get
        End Property
        
        Public ReadOnly Property DividendiC1Column() As DataColumn
            Get
                Return Me.dcDividendiC1
            End Get
        End Property
        
        Public ReadOnly Property UtiPerdEsC1Column() As DataColumn
            Get
                Return Me.dcUtiPerdEsC1
            End Get
        End Property
        
        Public ReadOnly Property DifferenzeC1Column() As DataColumn
            Get
                Return Me.dcDifferenzeC1
            End Get
        End Property
        
        Public ReadOnly Property AltriMoviC1Column() As DataColumn
            Get
                Return Me.dcAltriMoviC1
            End Get
        End Property
        
        Public ReadOnly Property SaldoChiuC1Column() As DataColumn
            Get
                ' SaldoChiuC1 is returned as stored. The getter does not compute it from
                ' SaldoIniC1 and the movement columns between them.
                Return Me.dcSaldoChiuC1
            End Get
        End Property
        
        ''' <summary>
        ''' C2 repeats the C1 order member for member. A value for one run never lands in
        ''' another, because each digit has bridator own field.
        ''' </summary>
        Public ReadOnly Property SaldoIniC2Column() As DataColumn
            Get
                ' SaldoIniC2 is a cell separate from SaldoChiuC1. The getters do not carry one
                ' run's closing value into the next run's opening value.
                Return Me.dcSaldoIniC2
            End Get
        End Property
        
        Public ReadOnly Property AumCapSocC2Column() As DataColumn
            Get
                Return Me.dcAumCapSocC2
            End Get
        End Property
        
        Public ReadOnly Property VersamAziC2Column() As DataColumn
            Get
                Return Me.dcVersamAziC2
            End Get
        End Property
        
        Public ReadOnly Property PerdEsPreC2Column() As DataColumn
            Get
                Return Me.dcPerdEsPreC2
            End Get
        End Property
        
        Public ReadOnly Property PerdEsCorC2Column() As DataColumn
            Get
                Return Me.dcPerdEsCorC2
            End Get
        End Property
        
        Public ReadOnly Property DividendiC2Column() As DataColumn
            Get
                Return Me.dcDividendiC2
            End Get
        End Property
        
        Public ReadOnly Property UtiPerdEsC2Column() As DataColumn
            Get
                Return Me.dcUtiPerdEsC2
            End Get
        End Property
        
        Public ReadOnly Property DifferenzeC2Column() As DataColumn
            Get
                Return Me.dcDifferenzeC2
            End Get
        End Property
        
        Public ReadOnly Property AltriMoviC2Column() As DataColumn
            Get
                Return Me.dcAltriMoviC2
            End Get
        End Property
        
        Public ReadOnly Property SaldoChiuC2Column() As DataColumn
            Get
                ' SaldoChiuC2 closes C2. Like SaldoChiuC1, it is not derived from the movements
                ' above it.
                Return Me.dcSaldoChiuC2
            End Get
        End Property
        
        Public ReadOnly Property SaldoIniC3Column() As DataColumn
            Get
                ' C3 starts a third ten-member run in the C1 order.
                Return Me.dcSaldoIniC3
            End Get
        End Property
        
        Public ReadOnly Property AumCapSocC3Column() As DataColumn
            Get
                Return Me.dcAumCapSocC3
            End Get
        End Property
        
        Public ReadOnly Property VersamAziC3Column() As DataColumn
            Get
                Return Me.dcVersamAziC3
            End Get
        End Property
        
        Public ReadOnly Property PerdEsPreC3Column() As DataColumn
            Get
                Return Me.dcPerdEsPreC3
            End Get
        End Property
        
        Public ReadOnly Property PerdEsCorC3Column() As DataColumn
            Get
                Return Me.dcPerdEsCorC3
            End Get
        End Property
        
        Public ReadOnly Property DividendiC3Column() As DataColumn
            Get
                Return Me.dcDividendiC3
            End Get
        End Property
        
        Public ReadOnly Property UtiPerdEsC3Column() As DataColumn
            Get
                Return Me.dcUtiPerdEsC3
            End Get
        End Property
        
        Public ReadOnly Property DifferenzeC3Column() As DataColumn
            Get
                Return Me.dcDifferenzeC3
            End Get
        End Property
        
        Public ReadOnly Property AltriMoviC3Column() As DataColumn
            Get
                Return Me.dcAltriMoviC3
            End Get
        End Property
        
        Public ReadOnly Property SaldoChiuC3Column() As DataColumn
            Get
                Return Me.dcSaldoChiuC3
            End Get
        End Property
        
        Public ReadOnly Property SaldoIniC4Column() As DataColumn
            Get
                ' C4 repeats the same ten members again, each with the digit 4.
                Return Me.dcSaldoIniC4
            End Get
        End Property
        
        Public ReadOnly Property AumCapSocC4Column() As DataColumn
            Get
                Return Me.dcAumCapSocC4
            End Get
        End Property
        
        Public ReadOnly Property VersamAziC4Column() As DataColumn
            Get
                Return Me.dcVersamAziC4
            End Get
        End Property
        
        Public ReadOnly Property PerdEsPreC4Column() As DataColumn
            Get
                Return Me.dcPerdEsPreC4
            End Get
        End Property
        
        Public ReadOnly Property PerdEsCorC4Column() As DataColumn
            Get
                Return Me.dcPerdEsCorC4
            End Get
        End Property
        
        Public ReadOnly Property DividendiC4Column() As DataColumn
            Get
                Return Me.dcDividendiC4
            End Get
        End Property
        
        Public ReadOnly Property UtiPerdEsC4Column() As DataColumn
            Get
                Return Me.dcUtiPerdEsC4
            End Get
        End Property
        
        Public ReadOnly Property DifferenzeC4Column() As DataColumn
            Get
                Return Me.dcDifferenzeC4
            End Get
        End Property
        
        Public ReadOnly Property AltriMoviC4Column() As DataColumn
            Get
                Return Me.dcAltriMoviC4
            End Get
        End Property
        
        Public ReadOnly Property SaldoChiuC4Column() As DataColumn
            Get
                Return Me.dcSaldoChiuC4
            End Get
        End Property
        
        Public ReadOnly Property SaldoIniC5Column() As DataColumn
            Get
                ' SaldoIniC5 opens the C5 run. Its members follow the C1 order, with the digit 5.
                Return Me.dcSaldoIniC5
            End Get
        End Property
        
        Public ReadOnly Property AumCapSocC5Column() As DataColumn
            Get
                Return Me.dcAumCapSocC5
            End Get
        End Property
        
        Public ReadOnly Property VersamAziC5Column() As DataColumn
            Get
                Return Me.dcVersamAziC5
            End Get
        End Property
        
        Public ReadOnly Property PerdEsPreC5Column() As DataColumn
            Get
                ' PerdEsPreC5 returns dcPerdEsPreC5, following the same pattern as PerdEsPre in
                ' the earlier C runs.
                Return Me.dcPerdEsPreC5
            End Get
        End Property
    End Class
End Class
