' Defines the schema of a typed DataTable that is nested in a typed DataSet. InitClass creates
' each DataColumn, keeps it in a field and appends it to Columns, so the call order fixes every
' ordinal, from 0 to 140 across 141 columns. It then adds a five-column unique constraint as the
' primary key. The read-only properties return those same column objects, so callers can index
' rows by column instead of by name or position. InitClass must run before any property is read;
' until then each backing field is Nothing.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.sqlClient

Partial Public Class ds760_191
  Inherits DataSetBase

  Partial Public Class _760_191DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Builds the table schema once. Columns are added in a fixed order, and that order sets each
    ''' column's ordinal, so code that reads rows by index or through ItemArray depends on it. Every
    ''' column maps to an XML element when the table is written as XML. The unique constraint comes
    ''' last because bridator columns must already belong to this table when it is added.
    ''' </summary>
    Private Sub InitClass()

      ' Column FLAG
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength applies only to string columns and is checked when a value is assigned. Putting
      ' a two-character string into FLAG throws an ArgumentException rather than truncating, so
      ' any code that fills this table must cut or validate its input first. Nothing and DBNull
      ' are still accepted, because AllowDBNull keeps its default of True here.
      dcFLAG.MaxLength = 1
      ' FLAG is the first column added, so it gets ordinal 0, and each later Columns.Add takes the
      ' next free ordinal; the positions quoted below are counted that way. Adding a second column
      ' under a name already present would throw a DuplicateNameException.
      Columns.Add(dcFLAG)

      ' Column DatVar
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' DatVar is text capped at six characters and OraVar at four. Both are plain strings, so
      ' sorting, filtering and comparison treat them as text, not as date or time values.
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)

      ' Column OraVar
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)

      ' Column FlagEdit
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      ' FlagEdit is the fourth column, at ordinal 3, and ends the leading group of single-value
      ' columns before the key parts.
      Columns.Add(dcFlagEdit)

      ' Column ChiavePadreDic
      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The "PK" entry in ExtendedProperties is free-form metadata: ADO.NET stores it with the
      ' column but uses it for no key, lookup or constraint. Only three columns carry it. The
      ' constraint added at the end of InitClass enforces a key of five columns, so code that
      ' relies on this marker sees a narrower set than Rows.Find needs.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      ' ChiavePadreDic takes ordinal 4; ChiavePadreCustom and ChiaveCustom follow at 5 and 6, so
      ' the three marked columns sit next to each other.
      Columns.Add(dcChiavePadreDic)

      ' Column ChiavePadreCustom
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' ChiavePadreCustom and ChiaveCustom are each limited to three characters, against four for
      ' ChiavePadreDic. A longer value fails on assignment, before any uniqueness check is made.
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)

      ' Column ChiaveCustom
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      ' Column Calcolo
      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      ' Int16 columns accept -32768 to 32767. Assigning 40000, or a string that is not a number,
      ' throws an ArgumentException while the value is converted to the column type.
      Columns.Add(dcCalcolo)

      ' Column TipoIns
      dcTipoIns = New DataColumn("TipoIns", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      ' TipoIns sits at ordinal 8 and is the last column before the repeating S5xx groups begin.
      Columns.Add(dcTipoIns)

      ' Column S500Anno
      dcS500Anno = New DataColumn("S500Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' S500Anno opens the first of thirteen groups, S500 through S512. Groups S500 to S507 each
      ' add the same nine columns in the same order. Group n, counted from 0, therefore starts at
      ' ordinal 9 + 9n: S500Anno is at 9 and S503Anno at 9 + 27 = 36.
      dcS500Anno.MaxLength = 4
      Columns.Add(dcS500Anno)

      ' Column S500Periodo
      dcS500Periodo = New DataColumn("S500Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS500Periodo)

      ' Column S500TotSpesa
      dcS500TotSpesa = New DataColumn("S500TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      ' Amount-style columns use Int64. An unset value reads back as DBNull.Value, not zero, so
      ' casting it straight to Long on a fresh row throws InvalidCastException; callers must test
      ' for DBNull first.
      Columns.Add(dcS500TotSpesa)

      ' Column S500SpesaMan
      dcS500SpesaMan = New DataColumn("S500SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS500SpesaMan)

      ' Column S500Perc
      dcS500Perc = New DataColumn("S500Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      ' Perc is an Int16 column. Only groups S500 through S508 have one; S509 to S512 leave it out
      ' and get an Aliquota column near the end of the table instead.
      Columns.Add(dcS500Perc)

      ' Column S500Detraz
      dcS500Detraz = New DataColumn("S500Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS500Detraz)

      ' Column S500RateAnn
      dcS500RateAnn = New DataColumn("S500RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS500RateAnn)

      ' Column S500RataN
      dcS500RataN = New DataColumn("S500RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS500RataN)

      ' Column S500ImpRata
      dcS500ImpRata = New DataColumn("S500ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      ' S500ImpRata closes the S500 group at ordinal 17, so S501Anno follows at 18.
      Columns.Add(dcS500ImpRata)

      ' Column S501Anno
      dcS501Anno = New DataColumn("S501Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS501Anno.MaxLength = 4
      ' The S501 group spans ordinals 18 to 26, following the same nine-column order as S500.
      Columns.Add(dcS501Anno)

      ' Column S501Periodo
      dcS501Periodo = New DataColumn("S501Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS501Periodo)

      ' Column S501TotSpesa
      dcS501TotSpesa = New DataColumn("S501TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS501TotSpesa)

      ' Column S501SpesaMan
      dcS501SpesaMan = New DataColumn("S501SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS501SpesaMan)

      ' Column S501Perc
      dcS501Perc = New DataColumn("S501Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS501Perc)

      ' Column S501Detraz
      dcS501Detraz = New DataColumn("S501Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS501Detraz)

      ' Column S501RateAnn
      dcS501RateAnn = New DataColumn("S501RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS501RateAnn)

      ' Column S501RataN
      dcS501RataN = New DataColumn("S501RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS501RataN)

      ' Column S501ImpRata
      dcS501ImpRata = New DataColumn("S501ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS501ImpRata)

      ' Column S502Anno
      dcS502Anno = New DataColumn("S502Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS502Anno.MaxLength = 4
      ' The S502 group spans ordinals 27 to 35.
      Columns.Add(dcS502Anno)

      ' Column S502Periodo
      dcS502Periodo = New DataColumn("S502Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS502Periodo)

      ' Column S502TotSpesa
      dcS502TotSpesa = New DataColumn("S502TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS502TotSpesa)

      ' Column S502SpesaMan
      dcS502SpesaMan = New DataColumn("S502SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS502SpesaMan)

      ' Column S502Perc
      dcS502Perc = New DataColumn("S502Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS502Perc)

      ' Column S502Detraz
      dcS502Detraz = New DataColumn("S502Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS502Detraz)

      ' Column S502RateAnn
      dcS502RateAnn = New DataColumn("S502RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS502RateAnn)

      ' Column S502RataN
      dcS502RataN = New DataColumn("S502RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS502RataN)

      ' Column S502ImpRata
      dcS502ImpRata = New DataColumn("S502ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS502ImpRata)

      ' Column S503Anno
      dcS503Anno = New DataColumn("S503Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS503Anno.MaxLength = 4
      ' The S503 group spans ordinals 36 to 44.
      Columns.Add(dcS503Anno)

      ' Column S503Periodo
      dcS503Periodo = New DataColumn("S503Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS503Periodo)

      ' Column S503TotSpesa
      dcS503TotSpesa = New DataColumn("S503TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS503TotSpesa)

      ' Column S503SpesaMan
      dcS503SpesaMan = New DataColumn("S503SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS503SpesaMan)

      ' Column S503Perc
      dcS503Perc = New DataColumn("S503Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS503Perc)

      ' Column S503Detraz
      dcS503Detraz = New DataColumn("S503Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS503Detraz)

      ' Column S503RateAnn
      dcS503RateAnn = New DataColumn("S503RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS503RateAnn)

      ' Column S503RataN
      dcS503RataN = New DataColumn("S503RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS503RataN)

      ' Column S503ImpRata
      dcS503ImpRata = New DataColumn("S503ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS503ImpRata)

      ' Column S504Anno
      dcS504Anno = New DataColumn("S504Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS504Anno.MaxLength = 4
      ' The S504 group spans ordinals 45 to 53.
      Columns.Add(dcS504Anno)

      ' Column S504Periodo
      dcS504Periodo = New DataColumn("S504Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS504Periodo)

      ' Column S504TotSpesa
      dcS504TotSpesa = New DataColumn("S504TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS504TotSpesa)

      ' Column S504SpesaMan
      dcS504SpesaMan = New DataColumn("S504SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS504SpesaMan)

      ' Column S504Perc
      dcS504Perc = New DataColumn("S504Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS504Perc)

      ' Column S504Detraz
      dcS504Detraz = New DataColumn("S504Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS504Detraz)

      ' Column S504RateAnn
      dcS504RateAnn = New DataColumn("S504RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS504RateAnn)

      ' Column S504RataN
      dcS504RataN = New DataColumn("S504RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS504RataN)

      ' Column S504ImpRata
      dcS504ImpRata = New DataColumn("S504ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS504ImpRata)

      ' Column S505Anno
      dcS505Anno = New DataColumn("S505Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS505Anno.MaxLength = 4
      ' The S505 group spans ordinals 54 to 62.
      Columns.Add(dcS505Anno)

      ' Column S505Periodo
      dcS505Periodo = New DataColumn("S505Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS505Periodo)

      ' Column S505TotSpesa
      dcS505TotSpesa = New DataColumn("S505TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS505TotSpesa)

      ' Column S505SpesaMan
      dcS505SpesaMan = New DataColumn("S505SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS505SpesaMan)

      ' Column S505Perc
      dcS505Perc = New DataColumn("S505Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS505Perc)

      ' Column S505Detraz
      dcS505Detraz = New DataColumn("S505Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS505Detraz)

      ' Column S505RateAnn
      dcS505RateAnn = New DataColumn("S505RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS505RateAnn)

      ' Column S505RataN
      dcS505RataN = New DataColumn("S505RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS505RataN)

      ' Column S505ImpRata
      dcS505ImpRata = New DataColumn("S505ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS505ImpRata)

      ' Column S506Anno
      dcS506Anno = New DataColumn("S506Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS506Anno.MaxLength = 4
      ' The S506 group spans ordinals 63 to 71.
      Columns.Add(dcS506Anno)

      ' Column S506Periodo
      dcS506Periodo = New DataColumn("S506Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS506Periodo)

      ' Column S506TotSpesa
      dcS506TotSpesa = New DataColumn("S506TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS506TotSpesa)

      ' Column S506SpesaMan
      dcS506SpesaMan = New DataColumn("S506SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS506SpesaMan)

      ' Column S506Perc
      dcS506Perc = New DataColumn("S506Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS506Perc)

      ' Column S506Detraz
      dcS506Detraz = New DataColumn("S506Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS506Detraz)

      ' Column S506RateAnn
      dcS506RateAnn = New DataColumn("S506RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS506RateAnn)

      ' Column S506RataN
      dcS506RataN = New DataColumn("S506RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS506RataN)

      ' Column S506ImpRata
      dcS506ImpRata = New DataColumn("S506ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS506ImpRata)

      ' Column S507Anno
      dcS507Anno = New DataColumn("S507Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS507Anno.MaxLength = 4
      ' The S507 group spans ordinals 72 to 80 and is the last group that keeps the plain
      ' nine-column pattern.
      Columns.Add(dcS507Anno)

      ' Column S507Periodo
      dcS507Periodo = New DataColumn("S507Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS507Periodo)

      ' Column S507TotSpesa
      dcS507TotSpesa = New DataColumn("S507TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS507TotSpesa)

      ' Column S507SpesaMan
      dcS507SpesaMan = New DataColumn("S507SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS507SpesaMan)

      ' Column S507Perc
      dcS507Perc = New DataColumn("S507Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS507Perc)

      ' Column S507Detraz
      dcS507Detraz = New DataColumn("S507Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS507Detraz)

      ' Column S507RateAnn
      dcS507RateAnn = New DataColumn("S507RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS507RateAnn)

      ' Column S507RataN
      dcS507RataN = New DataColumn("S507RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS507RataN)

      ' Column S507ImpRata
      dcS507ImpRata = New DataColumn("S507ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS507ImpRata)

      ' Column S508Anno
      dcS508Anno = New DataColumn("S508Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS508Anno.MaxLength = 4
      ' S508Anno sits at ordinal 81, which is where the regular layout stops. From here on,
      ' ordinals can no longer be worked out with the 9 + 9n rule.
      Columns.Add(dcS508Anno)

      ' Column S508Periodo
      dcS508Periodo = New DataColumn("S508Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS508Periodo)

      ' Column S508_2A
      dcS508_2A = New DataColumn("S508_2A", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS508_2A.MaxLength = 1
      ' S508_2A is a one-character column placed between Periodo and TotSpesa, so S508 has ten
      ' columns, at ordinals 81 to 90. S508TotSpesa is at 84, not the 83 the nine-column pattern
      ' would give, and every later ordinal moves up by one.
      Columns.Add(dcS508_2A)

      ' Column S508TotSpesa
      dcS508TotSpesa = New DataColumn("S508TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS508TotSpesa)

      ' Column S508SpesaMan
      dcS508SpesaMan = New DataColumn("S508SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS508SpesaMan)

      ' Column S508Perc
      dcS508Perc = New DataColumn("S508Perc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS508Perc)

      ' Column S508Detraz
      dcS508Detraz = New DataColumn("S508Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS508Detraz)

      ' Column S508RateAnn
      dcS508RateAnn = New DataColumn("S508RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS508RateAnn)

      ' Column S508RataN
      dcS508RataN = New DataColumn("S508RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS508RataN)

      ' Column S508ImpRata
      dcS508ImpRata = New DataColumn("S508ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      ' S508ImpRata ends the S508 group at ordinal 90.
      Columns.Add(dcS508ImpRata)

      ' Column S509Anno
      dcS509Anno = New DataColumn("S509Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS509Anno.MaxLength = 4
      ' S509 through S511 have no Perc column and hold eight columns each: S509 spans 91 to 98,
      ' S510 spans 99 to 106 and S511 spans 107 to 114.
      Columns.Add(dcS509Anno)

      ' Column S509Periodo
      dcS509Periodo = New DataColumn("S509Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS509Periodo)

      ' Column S509TotSpesa
      dcS509TotSpesa = New DataColumn("S509TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS509TotSpesa)

      ' Column S509SpesaMan
      dcS509SpesaMan = New DataColumn("S509SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS509SpesaMan)

      ' Column S509Detraz
      dcS509Detraz = New DataColumn("S509Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      ' Because there is no Perc column, S509Detraz comes straight after S509SpesaMan, at ordinal
      ' 95.
      Columns.Add(dcS509Detraz)

      ' Column S509RateAnn
      dcS509RateAnn = New DataColumn("S509RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS509RateAnn)

      ' Column S509RataN
      dcS509RataN = New DataColumn("S509RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS509RataN)

      ' Column S509ImpRata
      dcS509ImpRata = New DataColumn("S509ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS509ImpRata)

      ' Column S510Anno
      dcS510Anno = New DataColumn("S510Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS510Anno.MaxLength = 4
      ' The S510 group spans ordinals 99 to 106, in the same eight-column order as S509.
      Columns.Add(dcS510Anno)

      ' Column S510Periodo
      dcS510Periodo = New DataColumn("S510Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS510Periodo)

      ' Column S510TotSpesa
      dcS510TotSpesa = New DataColumn("S510TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS510TotSpesa)

      ' Column S510SpesaMan
      dcS510SpesaMan = New DataColumn("S510SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS510SpesaMan)

      ' Column S510Detraz
      dcS510Detraz = New DataColumn("S510Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS510Detraz)

      ' Column S510RateAnn
      dcS510RateAnn = New DataColumn("S510RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS510RateAnn)

      ' Column S510RataN
      dcS510RataN = New DataColumn("S510RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS510RataN)

      ' Column S510ImpRata
      dcS510ImpRata = New DataColumn("S510ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS510ImpRata)

      ' Column S511Anno
      dcS511Anno = New DataColumn("S511Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS511Anno.MaxLength = 4
      ' The S511 group spans ordinals 107 to 114.
      Columns.Add(dcS511Anno)

      ' Column S511Periodo
      dcS511Periodo = New DataColumn("S511Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS511Periodo)

      ' Column S511TotSpesa
      dcS511TotSpesa = New DataColumn("S511TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS511TotSpesa)

      ' Column S511SpesaMan
      dcS511SpesaMan = New DataColumn("S511SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS511SpesaMan)

      ' Column S511Detraz
      dcS511Detraz = New DataColumn("S511Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS511Detraz)

      ' Column S511RateAnn
      dcS511RateAnn = New DataColumn("S511RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS511RateAnn)

      ' Column S511RataN
      dcS511RataN = New DataColumn("S511RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS511RataN)

      ' Column S511ImpRata
      dcS511ImpRata = New DataColumn("S511ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS511ImpRata)

      ' Column S512Anno
      dcS512Anno = New DataColumn("S512Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS512Anno.MaxLength = 4
      ' S512 has neither Periodo nor Perc, so it holds only seven columns, at ordinals 115 to 121.
      ' S512TotSpesa comes directly after S512Anno, at 116.
      Columns.Add(dcS512Anno)

      ' Column S512TotSpesa
      dcS512TotSpesa = New DataColumn("S512TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS512TotSpesa)

      ' Column S512SpesaMan
      dcS512SpesaMan = New DataColumn("S512SpesaMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS512SpesaMan)

      ' Column S512Detraz
      dcS512Detraz = New DataColumn("S512Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS512Detraz)

      ' Column S512RateAnn
      dcS512RateAnn = New DataColumn("S512RateAnn", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS512RateAnn)

      ' Column S512RataN
      dcS512RataN = New DataColumn("S512RataN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS512RataN)

      ' Column S512ImpRata
      dcS512ImpRata = New DataColumn("S512ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      ' S512ImpRata at ordinal 121 is the last column that belongs to a group block.
      Columns.Add(dcS512ImpRata)

      ' Column S501NoConvRate
      dcS501NoConvRate = New DataColumn("S501NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS501NoConvRate.MaxLength = 1
      ' The NoConvRate columns are kept together after all the groups rather than inside each
      ' group. They cover S501 to S512, with none for S500: twelve one-character columns at
      ' ordinals 122 to 133. Inserting a column into any group above would shift all of them.
      Columns.Add(dcS501NoConvRate)

      ' Column S502NoConvRate
      dcS502NoConvRate = New DataColumn("S502NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS502NoConvRate.MaxLength = 1
      Columns.Add(dcS502NoConvRate)

      ' Column S503NoConvRate
      dcS503NoConvRate = New DataColumn("S503NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS503NoConvRate.MaxLength = 1
      Columns.Add(dcS503NoConvRate)

      ' Column S504NoConvRate
      dcS504NoConvRate = New DataColumn("S504NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS504NoConvRate.MaxLength = 1
      Columns.Add(dcS504NoConvRate)

      ' Column S505NoConvRate
      dcS505NoConvRate = New DataColumn("S505NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS505NoConvRate.MaxLength = 1
      Columns.Add(dcS505NoConvRate)

      ' Column S506NoConvRate
      dcS506NoConvRate = New DataColumn("S506NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS506NoConvRate.MaxLength = 1
      Columns.Add(dcS506NoConvRate)

      ' Column S507NoConvRate
      dcS507NoConvRate = New DataColumn("S507NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS507NoConvRate.MaxLength = 1
      Columns.Add(dcS507NoConvRate)

      ' Column S508NoConvRate
      dcS508NoConvRate = New DataColumn("S508NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS508NoConvRate.MaxLength = 1
      Columns.Add(dcS508NoConvRate)

      ' Column S509NoConvRate
      dcS509NoConvRate = New DataColumn("S509NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS509NoConvRate.MaxLength = 1
      Columns.Add(dcS509NoConvRate)

      ' Column S510NoConvRate
      dcS510NoConvRate = New DataColumn("S510NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS510NoConvRate.MaxLength = 1
      Columns.Add(dcS510NoConvRate)

      ' Column S511NoConvRate
      dcS511NoConvRate = New DataColumn("S511NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS511NoConvRate.MaxLength = 1
      Columns.Add(dcS511NoConvRate)

      ' Column S512NoConvRate
      dcS512NoConvRate = New DataColumn("S512NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS512NoConvRate.MaxLength = 1
      Columns.Add(dcS512NoConvRate)

      ' Column S509Aliquota
      dcS509Aliquota = New DataColumn("S509Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      ' Aliquota columns exist only for S509 to S512, the groups that have no Perc. They are Int16
      ' and sit at ordinals 134 to 137.
      Columns.Add(dcS509Aliquota)

      ' Column S510Aliquota
      dcS510Aliquota = New DataColumn("S510Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS510Aliquota)

      ' Column S511Aliquota
      dcS511Aliquota = New DataColumn("S511Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS511Aliquota)

      ' Column S512Aliquota
      dcS512Aliquota = New DataColumn("S512Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcS512Aliquota)

      ' Column Sys_NumArc
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      ' Sys_NumArc sits at ordinal 138 and is limited to three characters. It has no "PK" marker,
      ' yet it is one of the five columns in the enforced key.
      Columns.Add(dcSys_NumArc)

      ' Column Sys_Identity
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' With AllowDBNull False and AutoIncrement True, a row added without a value for this column
      ' is given the next counter value by the table. A row can therefore never be stored here
      ' with a null.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      ' Seed 1 with step 1 gives new rows 1, 2, 3 and so on, in the order they are created in this
      ' table.
      dcSys_Identity.AutoIncrementStep = 1
      ' Sys_Identity sits at ordinal 139.
      Columns.Add(dcSys_Identity)

      ' Column Sys_NumDic
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic rejects nulls but has neither AutoIncrement nor a default. Every row must set
      ' it before Rows.Add, or the add throws a NoNullAllowedException. It is the last column, at
      ' ordinal 140, for a total of 141.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)

      ' The True argument makes this constraint the table's primary key, so Rows.Find takes the
      ' five values in this order. Sys_Identity is part of the key, so two new rows with the same
      ' four string parts still differ, for example (A, B, C, D, 1) and (A, B, C, D, 2). A clash
      ' is raised as a ConstraintException only while the DataSet's EnforceConstraints is True.
      Constraints.Add(New UniqueConstraint("Uqc760_191", New DataColumn() {dcChiavePadreDic, _
                                 dcChiavePadreCustom, _
                                 dcChiaveCustom, _
                                 dcSys_NumArc, _
                                 dcSys_Identity}, True))
    End Sub

    ''' <summary>
    ''' Each column property returns the object that InitClass stored. A caller can write
    ''' row(table.FLAGColumn), which finds the column without a name lookup and keeps working if
    ''' ordinals shift. If InitClass has not run, the property returns Nothing.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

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

    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return dcFlagEdit
      End Get
    End Property

    ''' <summary>
    ''' This is the first of the five primary-key columns. A lookup with Rows.Find needs values for
    ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity, in that order.
    ''' </summary>
    Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return dcChiavePadreDic
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return dcChiavePadreCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property

    Public ReadOnly Property TipoInsColumn() As DataColumn
      Get
        Return dcTipoIns
      End Get
    End Property

    ''' <summary>
    ''' The S5xx properties follow the same order as the columns were added, so the property for a
    ''' given group and field returns the column at the ordinal listed in InitClass; for example
    ''' S500AnnoColumn has ordinal 9.
    ''' </summary>
    Public ReadOnly Property S500AnnoColumn() As DataColumn
      Get
        Return dcS500Anno
      End Get
    End Property

    Public ReadOnly Property S500PeriodoColumn() As DataColumn
      Get
        Return dcS500Periodo
      End Get
    End Property

    Public ReadOnly Property S500TotSpesaColumn() As DataColumn
      Get
        Return dcS500TotSpesa
      End Get
    End Property

    Public ReadOnly Property S500SpesaManColumn() As DataColumn
      Get
        Return dcS500SpesaMan
      End Get
    End Property

    ''' <summary>
    ''' S500PercColumn returns an Int16 column. Groups S509 to S512 have no such column.
    ''' </summary>
    Public ReadOnly Property S500PercColumn() As DataColumn
      Get
        Return dcS500Perc
      End Get
    End Property

    Public ReadOnly Property S500DetrazColumn() As DataColumn
      Get
        Return dcS500Detraz
      End Get
    End Property

    Public ReadOnly Property S500RateAnnColumn() As DataColumn
      Get
        Return dcS500RateAnn
      End Get
    End Property

    Public ReadOnly Property S500RataNColumn() As DataColumn
      Get
        Return dcS500RataN
      End Get
    End Property

    Public ReadOnly Property S500ImpRataColumn() As DataColumn
      Get
        Return dcS500ImpRata
      End Get
    End Property

    ''' <summary>
    ''' S501AnnoColumn returns the column at ordinal 18, the first of the S501 group.
    ''' </summary>
    Public ReadOnly Property S501AnnoColumn() As DataColumn
      Get
        Return dcS501Anno
      End Get
    End Property

    Public ReadOnly Property S501PeriodoColumn() As DataColumn
      Get
        Return dcS501Periodo
      End Get
    End Property

    Public ReadOnly Property S501TotSpesaColumn() As DataColumn
      Get
        Return dcS501TotSpesa
      End Get
    End Property

    Public ReadOnly Property S501SpesaManColumn() As DataColumn
      Get
        Return dcS501SpesaMan
      End Get
    End Property

    Public ReadOnly Property S501PercColumn() As DataColumn
      Get
        Return dcS501Perc
      End Get
    End Property

    Public ReadOnly Property S501DetrazColumn() As DataColumn
      Get
        Return dcS501Detraz
      End Get
    End Property

    Public ReadOnly Property S501RateAnnColumn() As DataColumn
      Get
        Return dcS501RateAnn
      End Get
    End Property

    Public ReadOnly Property S501RataNColumn() As DataColumn
      Get
        Return dcS501RataN
      End Get
    End Property

    Public ReadOnly Property S501ImpRataColumn() As DataColumn
      Get
        Return dcS501ImpRata
      End Get
    End Property

    Public ReadOnly Property S502AnnoColumn() As DataColumn
      Get
        Return dcS502Anno
      End Get
    End Property

    ''' <summary>
    ''' S502PeriodoColumn returns the column at ordinal 28, the second member of the S502 group.
    ''' </summary>
    Public ReadOnly Property S502PeriodoColumn() As DataColumn
      Get
        Return dcS502Periodo
      End Get
    End Property

  End Class

End Class
