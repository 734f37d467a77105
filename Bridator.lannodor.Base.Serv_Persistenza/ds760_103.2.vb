Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_103
    Inherits DataSetBase
    
    Partial Public Class _760_103DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each Column property returns the DataColumn kept in bridator dc field. The row class indexes
        ''' cells with these objects, so each must refer to a column of this same table instance,
        ''' and Clone rebinds them on a copy.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The getter only returns the stored field and does no lookup by name. Renaming
                ' the column through ColumnName does not affect it. It also does not check
                ' Columns, so a column taken out of Columns later would still be returned here.
                Return dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' The row class below reads DatVar through this object. DataRow indexing with a DataColumn
        ''' throws ArgumentException when the column is not in the row's own table, so the field
        ''' must point at this table's column and not at one from a clone or another table.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' FlagEdit and FLAG are two separate DataColumn objects. A value written through one is
        ''' never seen through the other, and nothing in this class keeps them in step.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov, together with Sys_NumArc, are the four values
        ''' FindByKey passes to Rows.Find, in this order.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' If the primary key covers this column, writing a new ChiavePadre on a row
                ' already in Rows re-checks the whole four-part key. A clash with another row
                ' throws ConstraintException at once, unless checking is off, for example after
                ' BeginLoadData or with EnforceConstraints set to False on the data set.
                Return dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' Rows.Find matches all four parts together, so two rows may share ChiaveCustom if
                ' another part differs. For example, keys ("P1", "C1", "M1", "A") and ("P1", "C1",
                ' "M2", "A") can both exist. FindByKey with ChiaveMov "M2" returns only the
                ' second.
                Return dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                ' ChiaveMov is the third argument of FindByKey. All four parameters are String, so
                ' swapping it with ChiaveCustom in a call still compiles and quietly finds no row
                ' or the wrong row.
                Return dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                ' ForzaQuadro and Calcolo carry no logic in these accessors. Any rule about their
                ' values lives in the code that reads or writes their cells, not in the table.
                Return dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return dcDenom1
            End Get
        End Property
        
        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return dcFisEst
            End Get
        End Property
        
        Public ReadOnly Property DatTermColumn() As DataColumn
            Get
                Return dcDatTerm
            End Get
        End Property
        
        ''' <summary>
        ''' Six columns, CodComLeg to CodEstLeg, share the suffix Leg. CodComSta to CodEstSta repeat
        ''' the same six prefixes with the suffix Sta: CodCom, Com, Pro, Cap, Ind, CodEst. Code that
        ''' copies one group to the other should pair the columns by prefix, because positions in
        ''' Columns depend on the order in which the columns were added.
        ''' </summary>
        Public ReadOnly Property CodComLegColumn() As DataColumn
            Get
                Return dcCodComLeg
            End Get
        End Property
        
        Public ReadOnly Property ComLegColumn() As DataColumn
            Get
                Return dcComLeg
            End Get
        End Property
        
        Public ReadOnly Property ProLegColumn() As DataColumn
            Get
                Return dcProLeg
            End Get
        End Property
        
        Public ReadOnly Property CapLegColumn() As DataColumn
            Get
                Return dcCapLeg
            End Get
        End Property
        
        Public ReadOnly Property IndLegColumn() As DataColumn
            Get
                Return dcIndLeg
            End Get
        End Property
        
        Public ReadOnly Property CodEstLegColumn() As DataColumn
            Get
                Return dcCodEstLeg
            End Get
        End Property
        
        ''' <summary>
        ''' Monitoraggio, Art167Quater, Art167Ter, OICR and CFC are independent columns. These
        ''' accessors enforce no rule between them, so any dependency among their values is up to
        ''' the callers.
        ''' </summary>
        Public ReadOnly Property MonitoraggioColumn() As DataColumn
            Get
                Return dcMonitoraggio
            End Get
        End Property
        
        Public ReadOnly Property Art167QuaterColumn() As DataColumn
            Get
                Return dcArt167Quater
            End Get
        End Property
        
        Public ReadOnly Property Art167TerColumn() As DataColumn
            Get
                Return dcArt167Ter
            End Get
        End Property
        
        Public ReadOnly Property OICRColumn() As DataColumn
            Get
                Return dcOICR
            End Get
        End Property
        
        Public ReadOnly Property CFCColumn() As DataColumn
            Get
                Return dcCFC
            End Get
        End Property
        
        ''' <summary>
        ''' The Sta group starts here and matches the Leg group above, prefix for prefix.
        ''' </summary>
        Public ReadOnly Property CodComStaColumn() As DataColumn
            Get
                Return dcCodComSta
            End Get
        End Property
        
        Public ReadOnly Property ComStaColumn() As DataColumn
            Get
                Return dcComSta
            End Get
        End Property
        
        Public ReadOnly Property ProStaColumn() As DataColumn
            Get
                Return dcProSta
            End Get
        End Property
        
        Public ReadOnly Property CapStaColumn() As DataColumn
            Get
                Return dcCapSta
            End Get
        End Property
        
        Public ReadOnly Property IndStaColumn() As DataColumn
            Get
                Return dcIndSta
            End Get
        End Property
        
        Public ReadOnly Property CodEstStaColumn() As DataColumn
            Get
                Return dcCodEstSta
            End Get
        End Property
        
        ''' <summary>
        ''' CodFisCont, CodFisBranch and, further down, CodFisAttA all begin with CodFis. A search
        ''' of Columns by that name prefix, if the column names follow the property names, returns
        ''' those three.
        ''' </summary>
        Public ReadOnly Property TipContColumn() As DataColumn
            Get
                Return dcTipCont
            End Get
        End Property
        
        Public ReadOnly Property ContIndColumn() As DataColumn
            Get
                Return dcContInd
            End Get
        End Property
        
        Public ReadOnly Property CodFisContColumn() As DataColumn
            Get
                Return dcCodFisCont
            End Get
        End Property
        
        Public ReadOnly Property NumProgrColumn() As DataColumn
            Get
                Return dcNumProgr
            End Get
        End Property
        
        Public ReadOnly Property CodFisBranchColumn() As DataColumn
            Get
                Return dcCodFisBranch
            End Get
        End Property
        
        ''' <summary>
        ''' In the FC series, some numbers have one column and others have part columns with
        ''' suffixes such as c1 and c2 or a descriptive tail. Nothing in this class ties a part to
        ''' the column of the same number; each is its own cell.
        ''' </summary>
        Public ReadOnly Property FC2Column() As DataColumn
            Get
                Return dcFC2
            End Get
        End Property
        
        Public ReadOnly Property FC3Column() As DataColumn
            Get
                Return dcFC3
            End Get
        End Property
        
        Public ReadOnly Property FC4Column() As DataColumn
            Get
                Return dcFC4
            End Get
        End Property
        
        Public ReadOnly Property FC5Column() As DataColumn
            Get
                Return dcFC5
            End Get
        End Property
        
        ''' <summary>
        ''' FC6Diversi, FC6c1 and FC6c2 share the number 6. Writing one of them changes only that
        ''' cell.
        ''' </summary>
        Public ReadOnly Property FC6DiversiColumn() As DataColumn
            Get
                Return dcFC6Diversi
            End Get
        End Property
        
        Public ReadOnly Property FC6c1Column() As DataColumn
            Get
                Return dcFC6c1
            End Get
        End Property
        
        Public ReadOnly Property FC6c2Column() As DataColumn
            Get
                Return dcFC6c2
            End Get
        End Property
        
        Public ReadOnly Property FC7Column() As DataColumn
            Get
                Return dcFC7
            End Get
        End Property
        
        Public ReadOnly Property FC8Column() As DataColumn
            Get
                Return dcFC8
            End Get
        End Property
        
        Public ReadOnly Property FC9Column() As DataColumn
            Get
                Return dcFC9
            End Get
        End Property
        
        ''' <summary>
        ''' FC10Neg and FC10 are separate cells. If a caller relies on a relation between them, it
        ''' must update both itself, because neither accessor touches the other.
        ''' </summary>
        Public ReadOnly Property FC10NegColumn() As DataColumn
            Get
                Return dcFC10Neg
            End Get
        End Property
        
        Public ReadOnly Property FC10Column() As DataColumn
            Get
                Return dcFC10
            End Get
        End Property
        
        Public ReadOnly Property FC11Column() As DataColumn
            Get
                Return dcFC11
            End Get
        End Property
        
        ''' <summary>
        ''' FC12 has four companions: FC12AltriAmm and the parts FC12c1 to FC12c3. The c numbering
        ''' restarts for each FC number, so FC12c1 and FC16c1 are unrelated columns that only share
        ''' a suffix.
        ''' </summary>
        Public ReadOnly Property FC12AltriAmmColumn() As DataColumn
            Get
                Return dcFC12AltriAmm
            End Get
        End Property
        
        Public ReadOnly Property FC12c1Column() As DataColumn
            Get
                Return dcFC12c1
            End Get
        End Property
        
        Public ReadOnly Property FC12c2Column() As DataColumn
            Get
                Return dcFC12c2
            End Get
        End Property
        
        Public ReadOnly Property FC12c3Column() As DataColumn
            Get
                Return dcFC12c3
            End Get
        End Property
        
        Public ReadOnly Property FC13Column() As DataColumn
            Get
                Return dcFC13
            End Get
        End Property
        
        ''' <summary>
        ''' FC14 has three named companions here: FC14AltreSva, FC14Art105 and FC14Art106.
        ''' </summary>
        Public ReadOnly Property FC14AltreSvaColumn() As DataColumn
            Get
                Return dcFC14AltreSva
            End Get
        End Property
        
        Public ReadOnly Property FC14Art105Column() As DataColumn
            Get
                Return dcFC14Art105
            End Get
        End Property
        
        Public ReadOnly Property FC14Art106Column() As DataColumn
            Get
                Return dcFC14Art106
            End Get
        End Property
        
        Public ReadOnly Property FC14Column() As DataColumn
            Get
                Return dcFC14
            End Get
        End Property
        
        ''' <summary>
        ''' FC15DiCui is listed before FC15. The order of these properties has no effect on the
        ''' order in Columns or in the row, since each property returns its own stored object.
        ''' </summary>
        Public ReadOnly Property FC15DiCuiColumn() As DataColumn
            Get
                Return dcFC15DiCui
            End Get
        End Property
        
        Public ReadOnly Property FC15Column() As DataColumn
            Get
                Return dcFC15
            End Get
        End Property
        
        ''' <summary>
        ''' FC16 uses the same pattern as FC24 further down: a companion ending in AltreSp, parts c1
        ''' and c2, then the total. The two groups share no column objects.
        ''' </summary>
        Public ReadOnly Property FC16AltreSpColumn() As DataColumn
            Get
                Return dcFC16AltreSp
            End Get
        End Property
        
        Public ReadOnly Property FC16c1Column() As DataColumn
            Get
                Return dcFC16c1
            End Get
        End Property
        
        Public ReadOnly Property FC16c2Column() As DataColumn
            Get
                Return dcFC16c2
            End Get
        End Property
        
        Public ReadOnly Property FC16Column() As DataColumn
            Get
                Return dcFC16
            End Get
        End Property
        
        Public ReadOnly Property FC17Column() As DataColumn
            Get
                Return dcFC17
            End Get
        End Property
        
        Public ReadOnly Property FC18Column() As DataColumn
            Get
                Return dcFC18
            End Get
        End Property
        
        ''' <summary>
        ''' Increase variations come as 27 numbered pairs, 01 to 27, each a code column and a value
        ''' column with the same two-digit number. Adding or dropping a slot means changing both
        ''' members of a pair.
        ''' </summary>
        Public ReadOnly Property VarAumCod01Column() As DataColumn
            Get
                ' There are 54 VarAum columns in all. These properties cannot be chosen by index,
                ' so a loop over slots has to build names with i.ToString("00") for i from 1 to 27
                ' (giving "01" to "27") and look them up in Columns. That works only if the column
                ' names match the property names, which this class does not check.
                Return dcVarAumCod01
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal01Column() As DataColumn
            Get
                Return dcVarAumVal01
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod02Column() As DataColumn
            Get
                Return dcVarAumCod02
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal02Column() As DataColumn
            Get
                Return dcVarAumVal02
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod03Column() As DataColumn
            Get
                Return dcVarAumCod03
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal03Column() As DataColumn
            Get
                Return dcVarAumVal03
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod04Column() As DataColumn
            Get
                Return dcVarAumCod04
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal04Column() As DataColumn
            Get
                Return dcVarAumVal04
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod05Column() As DataColumn
            Get
                Return dcVarAumCod05
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal05Column() As DataColumn
            Get
                Return dcVarAumVal05
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod06Column() As DataColumn
            Get
                Return dcVarAumCod06
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal06Column() As DataColumn
            Get
                Return dcVarAumVal06
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod07Column() As DataColumn
            Get
                Return dcVarAumCod07
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal07Column() As DataColumn
            Get
                Return dcVarAumVal07
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod08Column() As DataColumn
            Get
                Return dcVarAumCod08
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal08Column() As DataColumn
            Get
                Return dcVarAumVal08
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod09Column() As DataColumn
            Get
                Return dcVarAumCod09
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal09Column() As DataColumn
            Get
                Return dcVarAumVal09
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod10Column() As DataColumn
            Get
                Return dcVarAumCod10
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal10Column() As DataColumn
            Get
                Return dcVarAumVal10
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod11Column() As DataColumn
            Get
                Return dcVarAumCod11
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal11Column() As DataColumn
            Get
                Return dcVarAumVal11
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod12Column() As DataColumn
            Get
                Return dcVarAumCod12
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal12Column() As DataColumn
            Get
                Return dcVarAumVal12
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod13Column() As DataColumn
            Get
                Return dcVarAumCod13
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal13Column() As DataColumn
            Get
                Return dcVarAumVal13
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod14Column() As DataColumn
            Get
                Return dcVarAumCod14
            End Get
        End Property
        
        ''' <summary>
        ''' VarAumVal14 is paired with VarAumCod14 above by its two-digit number alone; no code here
        ''' links the two cells.
        ''' </summary>
        Public ReadOnly Property VarAumVal14Column() As DataColumn
            Get
                Return dcVarAumVal14
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod15Column() As DataColumn
            Get
                Return dcVarAumCod15
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal15Column() As DataColumn
            Get
                Return dcVarAumVal15
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod16Column() As DataColumn
            Get
                Return dcVarAumCod16
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal16Column() As DataColumn
            Get
                Return dcVarAumVal16
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod17Column() As DataColumn
            Get
                Return dcVarAumCod17
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal17Column() As DataColumn
            Get
                Return dcVarAumVal17
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod18Column() As DataColumn
            Get
                Return dcVarAumCod18
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal18Column() As DataColumn
            Get
                Return dcVarAumVal18
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod19Column() As DataColumn
            Get
                Return dcVarAumCod19
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal19Column() As DataColumn
            Get
                Return dcVarAumVal19
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod20Column() As DataColumn
            Get
                Return dcVarAumCod20
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal20Column() As DataColumn
            Get
                Return dcVarAumVal20
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod21Column() As DataColumn
            Get
                Return dcVarAumCod21
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal21Column() As DataColumn
            Get
                Return dcVarAumVal21
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod22Column() As DataColumn
            Get
                Return dcVarAumCod22
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal22Column() As DataColumn
            Get
                Return dcVarAumVal22
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod23Column() As DataColumn
            Get
                Return dcVarAumCod23
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal23Column() As DataColumn
            Get
                Return dcVarAumVal23
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod24Column() As DataColumn
            Get
                Return dcVarAumCod24
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal24Column() As DataColumn
            Get
                Return dcVarAumVal24
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod25Column() As DataColumn
            Get
                Return dcVarAumCod25
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal25Column() As DataColumn
            Get
                Return dcVarAumVal25
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod26Column() As DataColumn
            Get
                Return dcVarAumCod26
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal26Column() As DataColumn
            Get
                Return dcVarAumVal26
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod27Column() As DataColumn
            Get
                Return dcVarAumCod27
            End Get
        End Property
        
        ''' <summary>
        ''' VarAumVal27 is the last increase slot. FC20 follows and resumes the FC numbering, so a
        ''' loop over the increase series must stop at 27.
        ''' </summary>
        Public ReadOnly Property VarAumVal27Column() As DataColumn
            Get
                Return dcVarAumVal27
            End Get
        End Property
        
        Public ReadOnly Property FC20Column() As DataColumn
            Get
                Return dcFC20
            End Get
        End Property
        
        Public ReadOnly Property FC21Column() As DataColumn
            Get
                Return dcFC21
            End Get
        End Property
        
        Public ReadOnly Property FC22Column() As DataColumn
            Get
                Return dcFC22
            End Get
        End Property
        
        Public ReadOnly Property FC23Column() As DataColumn
            Get
                Return dcFC23
            End Get
        End Property
        
        ''' <summary>
        ''' FC24 repeats the layout of FC16: FC24AltreSp, FC24c1, FC24c2 and the total FC24. Code
        ''' that handles both groups alike must be given each group's own column objects.
        ''' </summary>
        Public ReadOnly Property FC24AltreSpColumn() As DataColumn
            Get
                Return dcFC24AltreSp
            End Get
        End Property
        
        Public ReadOnly Property FC24c1Column() As DataColumn
            Get
                Return dcFC24c1
            End Get
        End Property
        
        Public ReadOnly Property FC24c2Column() As DataColumn
            Get
                Return dcFC24c2
            End Get
        End Property
        
        Public ReadOnly Property FC24Column() As DataColumn
            Get
                Return dcFC24
            End Get
        End Property
        
        Public ReadOnly Property FC25Column() As DataColumn
            Get
                Return dcFC25
            End Get
        End Property
        
        ''' <summary>
        ''' FC26 has one part here, FC26c1. FC27 has two, FC27c1 and FC27c2.
        ''' </summary>
        Public ReadOnly Property FC26c1Column() As DataColumn
            Get
                Return dcFC26c1
            End Get
        End Property
        
        Public ReadOnly Property FC26Column() As DataColumn
            Get
                Return dcFC26
            End Get
        End Property
        
        Public ReadOnly Property FC27c1Column() As DataColumn
            Get
                Return dcFC27c1
            End Get
        End Property
        
        Public ReadOnly Property FC27c2Column() As DataColumn
            Get
                Return dcFC27c2
            End Get
        End Property
        
        Public ReadOnly Property FC27Column() As DataColumn
            Get
                Return dcFC27
            End Get
        End Property
        
        Public ReadOnly Property FC28Column() As DataColumn
            Get
                Return dcFC28
            End Get
        End Property
        
        Public ReadOnly Property FC29Column() As DataColumn
            Get
                Return dcFC29
            End Get
        End Property
        
        ''' <summary>
        ''' Decrease variations use the same layout as the increase variations: 27 code and value
        ''' pairs numbered 01 to 27.
        ''' </summary>
        Public ReadOnly Property VarDimCod01Column() As DataColumn
            Get
                ' Increase and decrease slots are separate cells: VarAumCod05 and VarDimCod05
                ' share nothing but the number. A routine written for one series can serve the
                ' other only if it receives the matching column objects, for example
                ' VarDimVal05Column in place of VarAumVal05Column.
                Return dcVarDimCod01
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal01Column() As DataColumn
            Get
                Return dcVarDimVal01
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod02Column() As DataColumn
            Get
                Return dcVarDimCod02
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal02Column() As DataColumn
            Get
                Return dcVarDimVal02
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod03Column() As DataColumn
            Get
                Return dcVarDimCod03
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal03Column() As DataColumn
            Get
                Return dcVarDimVal03
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod04Column() As DataColumn
            Get
                Return dcVarDimCod04
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal04Column() As DataColumn
            Get
                Return dcVarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod05Column() As DataColumn
            Get
                Return dcVarDimCod05
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal05Column() As DataColumn
            Get
                Return dcVarDimVal05
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod06Column() As DataColumn
            Get
                Return dcVarDimCod06
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal06Column() As DataColumn
            Get
                Return dcVarDimVal06
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod07Column() As DataColumn
            Get
                Return dcVarDimCod07
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal07Column() As DataColumn
            Get
                Return dcVarDimVal07
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod08Column() As DataColumn
            Get
                Return dcVarDimCod08
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal08Column() As DataColumn
            Get
                Return dcVarDimVal08
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod09Column() As DataColumn
            Get
                Return dcVarDimCod09
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal09Column() As DataColumn
            Get
                Return dcVarDimVal09
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod10Column() As DataColumn
            Get
                Return dcVarDimCod10
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal10Column() As DataColumn
            Get
                Return dcVarDimVal10
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod11Column() As DataColumn
            Get
                Return dcVarDimCod11
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal11Column() As DataColumn
            Get
                Return dcVarDimVal11
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod12Column() As DataColumn
            Get
                Return dcVarDimCod12
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal12Column() As DataColumn
            Get
                Return dcVarDimVal12
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod13Column() As DataColumn
            Get
                Return dcVarDimCod13
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal13Column() As DataColumn
            Get
                Return dcVarDimVal13
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod14Column() As DataColumn
            Get
                Return dcVarDimCod14
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal14Column() As DataColumn
            Get
                Return dcVarDimVal14
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod15Column() As DataColumn
            Get
                Return dcVarDimCod15
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal15Column() As DataColumn
            Get
                Return dcVarDimVal15
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod16Column() As DataColumn
            Get
                Return dcVarDimCod16
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal16Column() As DataColumn
            Get
                Return dcVarDimVal16
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod17Column() As DataColumn
            Get
                Return dcVarDimCod17
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal17Column() As DataColumn
            Get
                Return dcVarDimVal17
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod18Column() As DataColumn
            Get
                Return dcVarDimCod18
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal18Column() As DataColumn
            Get
                Return dcVarDimVal18
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod19Column() As DataColumn
            Get
                Return dcVarDimCod19
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal19Column() As DataColumn
            Get
                Return dcVarDimVal19
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod20Column() As DataColumn
            Get
                Return dcVarDimCod20
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal20Column() As DataColumn
            Get
                Return dcVarDimVal20
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod21Column() As DataColumn
            Get
                Return dcVarDimCod21
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal21Column() As DataColumn
            Get
                Return dcVarDimVal21
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod22Column() As DataColumn
            Get
                Return dcVarDimCod22
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal22Column() As DataColumn
            Get
                Return dcVarDimVal22
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod23Column() As DataColumn
            Get
                Return dcVarDimCod23
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal23Column() As DataColumn
            Get
                Return dcVarDimVal23
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod24Column() As DataColumn
            Get
                Return dcVarDimCod24
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal24Column() As DataColumn
            Get
                Return dcVarDimVal24
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod25Column() As DataColumn
            Get
                Return dcVarDimCod25
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal25Column() As DataColumn
            Get
                Return dcVarDimVal25
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod26Column() As DataColumn
            Get
                Return dcVarDimCod26
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal26Column() As DataColumn
            Get
                Return dcVarDimVal26
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod27Column() As DataColumn
            Get
                Return dcVarDimCod27
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal27Column() As DataColumn
            Get
                ' VarDimVal27 closes the decrease series, and FC31 follows, so a slot loop must
                ' stop at 27 here as well.
                Return dcVarDimVal27
            End Get
        End Property
        
        Public ReadOnly Property FC31Column() As DataColumn
            Get
                Return dcFC31
            End Get
        End Property
        
        Public ReadOnly Property FC32Column() As DataColumn
            Get
                Return dcFC32
            End Get
        End Property
        
        Public ReadOnly Property FC33Column() As DataColumn
            Get
                Return dcFC33
            End Get
        End Property
        
        Public ReadOnly Property FC34Column() As DataColumn
            Get
                Return dcFC34
            End Get
        End Property
        
        Public ReadOnly Property FC35Column() As DataColumn
            Get
                Return dcFC35
            End Get
        End Property
        
        ''' <summary>
        ''' FC36PerdLim and FC36PerdPiena end in Lim and Piena, like PerdMisLim and PerdMisPiena
        ''' further down. FC38Perd and CalcPerd sit between them. Each is a separate column, and no
        ''' accessor here links the pairs.
        ''' </summary>
        Public ReadOnly Property FC36PerdLimColumn() As DataColumn
            Get
                Return dcFC36PerdLim
            End Get
        End Property
        
        Public ReadOnly Property FC36PerdPienaColumn() As DataColumn
            Get
                Return dcFC36PerdPiena
            End Get
        End Property
        
        Public ReadOnly Property FC36Column() As DataColumn
            Get
                Return dcFC36
            End Get
        End Property
        
        Public ReadOnly Property FC37Column() As DataColumn
            Get
                Return dcFC37
            End Get
        End Property
        
        Public ReadOnly Property FC38PerdColumn() As DataColumn
            Get
                Return dcFC38Perd
            End Get
        End Property
        
        Public ReadOnly Property FC38Column() As DataColumn
            Get
                Return dcFC38
            End Get
        End Property
        
        Public ReadOnly Property FC39Column() As DataColumn
            Get
                Return dcFC39
            End Get
        End Property
        
        Public ReadOnly Property CalcPerdColumn() As DataColumn
            Get
                Return dcCalcPerd
            End Get
        End Property
        
        Public ReadOnly Property PerdMisLimColumn() As DataColumn
            Get
                Return dcPerdMisLim
            End Get
        End Property
        
        Public ReadOnly Property PerdMisPienaColumn() As DataColumn
            Get
                Return dcPerdMisPiena
            End Get
        End Property
        
        ''' <summary>
        ''' FC40 and FC41 each have two parts here, c1 and c2.
        ''' </summary>
        Public ReadOnly Property FC40c1Column() As DataColumn
            Get
                Return dcFC40c1
            End Get
        End Property
        
        Public ReadOnly Property FC40c2Column() As DataColumn
            Get
                Return dcFC40c2
            End Get
        End Property
        
        Public ReadOnly Property FC41c1Column() As DataColumn
            Get
                Return dcFC41c1
            End Get
        End Property
        
        Public ReadOnly Property FC41c2Column() As DataColumn
            Get
                Return dcFC41c2
            End Get
        End Property
        
        ''' <summary>
        ''' FC71 to FC75 appear here only as c-numbered parts: six for FC71, seven for FC72, five
        ''' for FC73, two for FC74 and four for FC75. That is 24 accessors in all. Changing the
        ''' parts of one number touches only that number's accessors.
        ''' </summary>
        Public ReadOnly Property FC71c1Column() As DataColumn
            Get
                Return dcFC71c1
            End Get
        End Property
        
        Public ReadOnly Property FC71c2Column() As DataColumn
            Get
                Return dcFC71c2
            End Get
        End Property
        
        Public ReadOnly Property FC71c3Column() As DataColumn
            Get
                Return dcFC71c3
            End Get
        End Property
        
        Public ReadOnly Property FC71c4Column() As DataColumn
            Get
                Return dcFC71c4
            End Get
        End Property
        
        Public ReadOnly Property FC71c5Column() As DataColumn
            Get
                Return dcFC71c5
            End Get
        End Property
        
        Public ReadOnly Property FC71c6Column() As DataColumn
            Get
                Return dcFC71c6
            End Get
        End Property
        
        Public ReadOnly Property FC72c1Column() As DataColumn
            Get
                Return dcFC72c1
            End Get
        End Property
        
        Public ReadOnly Property FC72c2Column() As DataColumn
            Get
                Return dcFC72c2
            End Get
        End Property
        
        Public ReadOnly Property FC72c3Column() As DataColumn
            Get
                Return dcFC72c3
            End Get
        End Property
        
        Public ReadOnly Property FC72c4Column() As DataColumn
            Get
                Return dcFC72c4
            End Get
        End Property
        
        Public ReadOnly Property FC72c5Column() As DataColumn
            Get
                Return dcFC72c5
            End Get
        End Property
        
        Public ReadOnly Property FC72c6Column() As DataColumn
            Get
                Return dcFC72c6
            End Get
        End Property
        
        Public ReadOnly Property FC72c7Column() As DataColumn
            Get
                Return dcFC72c7
            End Get
        End Property
        
        Public ReadOnly Property FC73c1Column() As DataColumn
            Get
                Return dcFC73c1
            End Get
        End Property
        
        Public ReadOnly Property FC73c2Column() As DataColumn
            Get
                Return dcFC73c2
            End Get
        End Property
        
        Public ReadOnly Property FC73c3Column() As DataColumn
            Get
                Return dcFC73c3
            End Get
        End Property
        
        Public ReadOnly Property FC73c4Column() As DataColumn
            Get
                Return dcFC73c4
            End Get
        End Property
        
        Public ReadOnly Property FC73c5Column() As DataColumn
            Get
                Return dcFC73c5
            End Get
        End Property
        
        Public ReadOnly Property FC74c1Column() As DataColumn
            Get
                Return dcFC74c1
            End Get
        End Property
        
        Public ReadOnly Property FC74c2Column() As DataColumn
            Get
                Return dcFC74c2
            End Get
        End Property
        
        Public ReadOnly Property FC75c1Column() As DataColumn
            Get
                Return dcFC75c1
            End Get
        End Property
        
        Public ReadOnly Property FC75c2Column() As DataColumn
            Get
                Return dcFC75c2
            End Get
        End Property
        
        Public ReadOnly Property FC75c3Column() As DataColumn
            Get
                Return dcFC75c3
            End Get
        End Property
        
        Public ReadOnly Property FC75c4Column() As DataColumn
            Get
                Return dcFC75c4
            End Get
        End Property
        
        ''' <summary>
        ''' The six columns from BarrConfA to CodFisAttA all end in A and are listed together. Like
        ''' every other column, they are copied into any row created from this table or imported
        ''' into a clone of it.
        ''' </summary>
        Public ReadOnly Property BarrConfAColumn() As DataColumn
            Get
                Return dcBarrConfA
            End Get
        End Property
        
        Public ReadOnly Property BarrCongruiAColumn() As DataColumn
            Get
                Return dcBarrCongruiA
            End Get
        End Property
        
        ''' <summary>
        ''' DatPeriziaA is reached only as a DataColumn here. Its data type is whatever DataType the
        ''' column object carries, and this accessor does no conversion.
        ''' </summary>
        Public ReadOnly Property DatPeriziaAColumn() As DataColumn
            Get
                Return dcDatPeriziaA
            End Get
        End Property
        
        Public ReadOnly Property CognomeAttAColumn() As DataColumn
            Get
                Return dcCognomeAttA
            End Get
        End Property
        
        Public ReadOnly Property NomeAttAColumn() As DataColumn
            Get
                Return dcNomeAttA
            End Get
        End Property
        
        Public ReadOnly Property CodFisAttAColumn() As DataColumn
            Get
                Return dcCodFisAttA
            End Get
        End Property
        
        Public ReadOnly Property NumFCFiglioColumn() As DataColumn
            Get
                ' NumFCFiglio is an ordinary column reached through its stored field, like the
                ' others, with no extra behaviour in the getter.
                Return dcNumFCFiglio
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_NumArc is the fourth and last part of the key that FindByKey passes to Rows.Find. It
        ''' is a string like the other three parts.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' Because the key part is a String, the value passed to FindByKey must match the
                ' stored text exactly. "7" and "07" are different keys, and Find does not convert
                ' between them.
                Return dcSys_NumArc
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_Identity is not among the values FindByKey passes, so a lookup through that method
        ''' cannot use it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' A row located by Sys_Identity has to be found with Select and a filter
                ' expression, or with a loop over the rows checking RowState.
                Return dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                ' Sys_NumDic is also outside the four FindByKey values, so matching on it needs
                ' Select or a loop too.
                Return dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this is not the
        ''' number of live records. Item and the enumerator reach those rows too.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' For example, with 5 rows, calling Delete on one leaves Count at 5 until
                ' AcceptChanges. Calling Remove_760_103Row instead drops Count to 4 at once.
                Return Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default lets callers write table(i) as shorthand for table.Item(i). With Count 3, valid
        ''' indexes are 0, 1 and 2.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_103Row
            Get
                ' An index below 0 or not below Count throws IndexOutOfRangeException. The
                ' returned row may be in Deleted state, and reading bridator fields then throws
                ' DeletedRowInaccessibleException.
                Return CType(Rows(index),_760_103Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The return type is the base DataTable to match the override, so callers need CType to
        ''' get the typed table back.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' DataTable.Clone copies the schema into new DataColumn objects and copies no rows.
            ' InitVars is called on the copy, not on this table, because the copy's dc fields must
            ' refer to the copy's own columns. The copy's column properties and the typed
            ' accessors of bridator rows read those fields.
            Dim cln As _760_103DataTable = CType(MyBase.Clone,_760_103DataTable)
            ' This must run after MyBase.Clone returns and before the copy is handed out.
            ' Otherwise the copy's column properties would hold Nothing or point at this table's
            ' columns, and its row accessors would fail with ArgumentException.
            cln.InitVars
            ' The copy has the same columns but Count 0. Rows must be brought in separately, for
            ' example with ImportRow, which creates new rows of the copy.
            Return cln
        End Function
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast always succeeds. The row's
        ''' RowState is Detached until it is added.
        ''' </summary>
        Public Function New_760_103Row() As _760_103Row
            ' The new row is detached. It is not in Rows, is not counted by Count and is not found
            ' by FindByKey until it is passed to Add_760_103Row. Bridator cells start at the column
            ' defaults.
            Return CType(NewRow,_760_103Row)
        End Function
        
        ''' <summary>
        ''' After the call, the row is Detached and its values are gone from this table. Count drops
        ''' by one immediately, with no wait for AcceptChanges.
        ''' </summary>
        Public Sub Remove_760_103Row(ByVal row As _760_103Row)
            ' DataRowCollection.Remove takes the row out at once and does not mark it Deleted. No
            ' delete is recorded for a later update of the data source, so a row that must also
            ' disappear from the store has to go through the row's Delete method instead.
            Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' After a successful Add, the row's RowState is Added and Count grows by one. FindByKey
        ''' can then find it, provided its key values are set.
        ''' </summary>
        Public Sub Add_760_103Row(ByVal row As _760_103Row)
            ' Rows.Add throws ArgumentException if the row already belongs to a table, this one
            ' included, and also if it was created by another table. It throws ConstraintException
            ' if bridator key values duplicate those of a row already present. A row from
            ' New_760_103Row of this table meets the first two rules.
            Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Calling Remove_760_103Row inside such a loop changes the collection being walked.
        ''' Collect the rows first, or walk Item backwards from Count - 1 to 0.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This lets For Each run over the table directly. The items are DataRow objects of
            ' type _760_103Row and include rows marked Deleted, so callers check RowState before
            ' reading fields.
            Return Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The builder ties the new row to this table, and the row's constructor relies on that
        ''' when it casts Table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table builds, whether from NewRow, Load, ImportRow or a fill, is made
            ' here. This is what makes the casts to _760_103Row in Item, New_760_103Row and
            ' FindByKey valid.
            Return New _760_103Row(builder)
        End Function
        
        ''' <summary>
        ''' If a new row class ever replaces _760_103Row, both this method and NewRowFromBuilder
        ''' must change together.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' This must name the same type that NewRowFromBuilder returns. DataTable uses it when
            ' it creates arrays of rows, so a different type here would break those arrays.
            Return GetType(_760_103Row)
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key on the table. The four values must come in the order of
        ''' bridator key columns: ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. Without a primary key
        ''' it throws MissingPrimaryKeyException. String matching follows the table's CaseSensitive
        ''' setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_103Row
            ' When no row matches, Find returns Nothing and CType passes Nothing through, so
            ' callers must test the result before use. The cast cannot fail on a found row because
            ' every row here is built by NewRowFromBuilder.
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_103Row)
        End Function
    End Class
    
    Partial Public Class _760_103Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The row's table is fixed when the builder creates it, and a DataRow never moves to
        ''' another table. Caching the typed table once is therefore valid for the row's whole life.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' In Visual Basic, MyBase.New must be the first statement. Only after it returns does
            ' Table refer to the owning table, so the cast below has to follow it.
            MyBase.New(rb)
            ' The CType succeeds only because rows of this class are built by a _760_103DataTable
            ' through NewRowFromBuilder. A row copied elsewhere with ImportRow is a new row of the
            ' target table.
            dt760_103 = CType(Table,_760_103DataTable)
        End Sub
        
        ''' <summary>
        ''' GetFieldString gets the cell's current value and the column's ColumnName, read fresh on
        ''' each call. A renamed column is passed under its new name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) reads the Current version of the cell. On a row in Deleted state it
                ' throws DeletedRowInaccessibleException, and on a detached row it reads the value
                ' held since NewRow.
                Return GetFieldString(Me(dt760_103.FLAGColumn), dt760_103.FLAGColumn.ColumnName)
            End Get
            Set
                ' The arguments are evaluated before SetField runs. On a Deleted row, reading
                ' Me(column) for the first argument throws DeletedRowInaccessibleException before
                ' any write is attempted.
                SetField(Me(dt760_103.FLAGColumn), value, dt760_103.FLAGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that compare DatVar values compare strings, so ordering depends on the stored
        ''' text format and not on calendar order.
        ''' </summary>
        Public Property DatVar() As String
            Get
                ' DatVar is handled as String by this property, and no date parsing happens in
                ' this class. The format of the text is whatever the writer stored.
                Return GetFieldString(Me(dt760_103.DatVarColumn), dt760_103.DatVarColumn.ColumnName)
            End Get
            Set
                ' The arguments follow the same order as in FLAG: current cell value, new value,
                ' column name.
                SetField(Me(dt760_103.DatVarColumn), value, dt760_103.DatVarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like DatVar, OraVar compares as text, so values of different lengths or formats may not
        ''' sort in time order.
        ''' </summary>
        Public Property OraVar() As String
            Get
                ' OraVar is a String here, like DatVar, so a time value is neither parsed nor
                ' checked by this accessor.
                Return GetFieldString(Me(dt760_103.OraVarColumn), dt760_103.OraVarColumn.ColumnName)
            End Get
            Set
                ' On a detached row from New_760_103Row this sets the cell before the row is
                ' added. A later Add_760_103Row keeps the value.
                SetField(Me(dt760_103.OraVarColumn), value, dt760_103.OraVarColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
