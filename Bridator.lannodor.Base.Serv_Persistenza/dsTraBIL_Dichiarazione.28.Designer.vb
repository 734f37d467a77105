Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property Comp_N24Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N24
            End Get
        End Property
        
        Public ReadOnly Property Comp_N25Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N25
            End Get
        End Property
        
        Public ReadOnly Property Comp_N26Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N26
            End Get
        End Property
        
        Public ReadOnly Property Comp_N65Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N65
            End Get
        End Property
        
        Public ReadOnly Property Comp_N92Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N92
            End Get
        End Property
        
        Public ReadOnly Property Comp_N27Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N27
            End Get
        End Property
        
        Public ReadOnly Property Comp_N90Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N90
            End Get
        End Property
        
        Public ReadOnly Property Comp_N28Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N28
            End Get
        End Property
        
        Public ReadOnly Property Comp_N30Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N30
            End Get
        End Property
        
        Public ReadOnly Property Comp_N31Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N31
            End Get
        End Property
        
        Public ReadOnly Property Comp_N32Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N32
            End Get
        End Property
        
        Public ReadOnly Property Comp_N33Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N33
            End Get
        End Property
        
        Public ReadOnly Property Comp_N34Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N34
            End Get
        End Property
        
        Public ReadOnly Property Comp_N35Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N35
            End Get
        End Property
        
        Public ReadOnly Property Comp_N69Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N69
            End Get
        End Property
        
        Public ReadOnly Property Comp_N36Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N36
            End Get
        End Property
        
        Public ReadOnly Property Comp_N37Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N37
            End Get
        End Property
        
        Public ReadOnly Property Comp_N38Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N38
            End Get
        End Property
        
        Public ReadOnly Property Comp_N39Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N39
            End Get
        End Property
        
        Public ReadOnly Property Comp_N40Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N40
            End Get
        End Property
        
        Public ReadOnly Property Comp_N41Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N41
            End Get
        End Property
        
        Public ReadOnly Property Comp_N42Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N42
            End Get
        End Property
        
        Public ReadOnly Property Comp_N43Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N43
            End Get
        End Property
        
        Public ReadOnly Property Comp_N44Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N44
            End Get
        End Property
        
        Public ReadOnly Property Comp_N45Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N45
            End Get
        End Property
        
        Public ReadOnly Property Comp_N46Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N46
            End Get
        End Property
        
        Public ReadOnly Property Comp_N47Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N47
            End Get
        End Property
        
        Public ReadOnly Property Comp_N50Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N50
            End Get
        End Property
        
        Public ReadOnly Property Comp_N51Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N51
            End Get
        End Property
        
        Public ReadOnly Property Comp_N52Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N52
            End Get
        End Property
        
        Public ReadOnly Property Comp_N53Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N53
            End Get
        End Property
        
        Public ReadOnly Property Comp_N54Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N54
            End Get
        End Property
        
        Public ReadOnly Property Comp_N55Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N55
            End Get
        End Property
        
        Public ReadOnly Property Comp_N57Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N57
            End Get
        End Property
        
        Public ReadOnly Property Comp_N58Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N58
            End Get
        End Property
        
        Public ReadOnly Property Comp_N61Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N61
            End Get
        End Property
        
        Public ReadOnly Property Comp_N64Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N64
            End Get
        End Property
        
        Public ReadOnly Property Comp_N66Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N66
            End Get
        End Property
        
        Public ReadOnly Property Comp_N62Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N62
            End Get
        End Property
        
        Public ReadOnly Property Comp_N63Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N63
            End Get
        End Property
        
        Public ReadOnly Property Comp_N67Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N67
            End Get
        End Property
        
        Public ReadOnly Property Comp_N70Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N70
            End Get
        End Property
        
        Public ReadOnly Property Comp_N72Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N72
            End Get
        End Property
        
        Public ReadOnly Property Comp_N73Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N73
            End Get
        End Property
        
        Public ReadOnly Property Comp_N84Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N84
            End Get
        End Property
        
        Public ReadOnly Property Comp_N74Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N74
            End Get
        End Property
        
        Public ReadOnly Property Comp_N75Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N75
            End Get
        End Property
        
        Public ReadOnly Property Comp_N76Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N76
            End Get
        End Property
        
        Public ReadOnly Property Comp_N77Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N77
            End Get
        End Property
        
        Public ReadOnly Property Comp_N78Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N78
            End Get
        End Property
        
        Public ReadOnly Property Comp_N68Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N68
            End Get
        End Property
        
        Public ReadOnly Property Comp_N79Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N79
            End Get
        End Property
        
        Public ReadOnly Property Comp_N97Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N97
            End Get
        End Property
        
        Public ReadOnly Property Comp_N80Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N80
            End Get
        End Property
        
        Public ReadOnly Property Comp_N81Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N81
            End Get
        End Property
        
        Public ReadOnly Property Comp_N82Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N82
            End Get
        End Property
        
        Public ReadOnly Property Comp_N83Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_N83
            End Get
        End Property
        
        Public ReadOnly Property Rich_B01Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B01
            End Get
        End Property
        
        Public ReadOnly Property Rich_B02Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B02
            End Get
        End Property
        
        Public ReadOnly Property Rich_B16Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B16
            End Get
        End Property
        
        Public ReadOnly Property Rich_B17Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B17
            End Get
        End Property
        
        Public ReadOnly Property Rich_B03Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B03
            End Get
        End Property
        
        Public ReadOnly Property Rich_B18Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B18
            End Get
        End Property
        
        Public ReadOnly Property Rich_B19Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B19
            End Get
        End Property
        
        Public ReadOnly Property Rich_B20Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B20
            End Get
        End Property
        
        Public ReadOnly Property Rich_B04Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B04
            End Get
        End Property
        
        Public ReadOnly Property Rich_B05Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B05
            End Get
        End Property
        
        Public ReadOnly Property Rich_B06Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B06
            End Get
        End Property
        
        Public ReadOnly Property Rich_B07Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B07
            End Get
        End Property
        
        Public ReadOnly Property Rich_B08Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B08
            End Get
        End Property
        
        Public ReadOnly Property Rich_B09Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B09
            End Get
        End Property
        
        Public ReadOnly Property Rich_B11Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B11
            End Get
        End Property
        
        Public ReadOnly Property Rich_B12Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B12
            End Get
        End Property
        
        Public ReadOnly Property Rich_B13Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B13
            End Get
        End Property
        
        Public ReadOnly Property Rich_B14Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B14
            End Get
        End Property
        
        Public ReadOnly Property Rich_B15Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B15
            End Get
        End Property
        
        Public ReadOnly Property Rich_B10Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B10
            End Get
        End Property
        
        Public ReadOnly Property Comp_B01Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B01
            End Get
        End Property
        
        Public ReadOnly Property Comp_B02Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B02
            End Get
        End Property
        
        Public ReadOnly Property Comp_B16Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B16
            End Get
        End Property
        
        Public ReadOnly Property Comp_B17Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B17
            End Get
        End Property
        
        Public ReadOnly Property Comp_B03Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B03
            End Get
        End Property
        
        Public ReadOnly Property Comp_B18Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B18
            End Get
        End Property
        
        Public ReadOnly Property Comp_B19Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B19
            End Get
        End Property
        
        Public ReadOnly Property Comp_B20Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B20
            End Get
        End Property
        
        Public ReadOnly Property Comp_B04Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B04
            End Get
        End Property
        
        Public ReadOnly Property Comp_B05Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B05
            End Get
        End Property
        
        Public ReadOnly Property Comp_B06Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B06
            End Get
        End Property
        
        Public ReadOnly Property Comp_B07Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B07
            End Get
        End Property
        
        Public ReadOnly Property Comp_B08Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B08
            End Get
        End Property
        
        Public ReadOnly Property Comp_B09Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B09
            End Get
        End Property
        
        Public ReadOnly Property Comp_B11Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B11
            End Get
        End Property
        
        Public ReadOnly Property Comp_B12Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B12
            End Get
        End Property
        
        Public ReadOnly Property Comp_B13Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B13
            End Get
        End Property
        
        Public ReadOnly Property Comp_B14Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B14
            End Get
        End Property
        
        Public ReadOnly Property Comp_B15Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B15
            End Get
        End Property
        
        Public ReadOnly Property Comp_B10Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B10
            End Get
        End Property
        
        Public ReadOnly Property Erro_N01Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N01
            End Get
        End Property
        
        Public ReadOnly Property Filler13Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller13
            End Get
        End Property
        
        Public ReadOnly Property Erro_N02Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N02
            End Get
        End Property
        
        Public ReadOnly Property Erro_N03Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N03
            End Get
        End Property
        
        Public ReadOnly Property Erro_N96Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N96
            End Get
        End Property
        
        Public ReadOnly Property Erro_N98Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N98
            End Get
        End Property
        
        Public ReadOnly Property Erro_N04Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N04
            End Get
        End Property
        
        Public ReadOnly Property Erro_N06Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N06
            End Get
        End Property
        
        Public ReadOnly Property Erro_N05Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N05
            End Get
        End Property
        
        Public ReadOnly Property Erro_N07Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N07
            End Get
        End Property
        
        Public ReadOnly Property Erro_N08Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N08
            End Get
        End Property
        
        Public ReadOnly Property Erro_N09Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N09
            End Get
        End Property
        
        Public ReadOnly Property Erro_N10Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N10
            End Get
        End Property
        
        Public ReadOnly Property Erro_N11Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N11
            End Get
        End Property
        
        Public ReadOnly Property Erro_N12Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N12
            End Get
        End Property
        
        Public ReadOnly Property Erro_N13Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N13
            End Get
        End Property
        
        Public ReadOnly Property Erro_N14Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N14
            End Get
        End Property
        
        Public ReadOnly Property Erro_N15Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N15
            End Get
        End Property
        
        Public ReadOnly Property Erro_N16Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N16
            End Get
        End Property
        
        Public ReadOnly Property Erro_N17Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N17
            End Get
        End Property
        
        Public ReadOnly Property Erro_N18Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N18
            End Get
        End Property
        
        Public ReadOnly Property Erro_N85Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N85
            End Get
        End Property
        
        Public ReadOnly Property Erro_N19Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N19
            End Get
        End Property
        
        Public ReadOnly Property Erro_N20Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N20
            End Get
        End Property
        
        Public ReadOnly Property Erro_N21Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N21
            End Get
        End Property
        
        Public ReadOnly Property Erro_N22Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N22
            End Get
        End Property
        
        Public ReadOnly Property Erro_N23Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N23
            End Get
        End Property
        
        Public ReadOnly Property Erro_N24Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N24
            End Get
        End Property
        
        Public ReadOnly Property Erro_N25Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N25
            End Get
        End Property
        
        Public ReadOnly Property Erro_N26Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N26
            End Get
        End Property
        
        Public ReadOnly Property Erro_N65Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N65
            End Get
        End Property
        
        Public ReadOnly Property Erro_N92Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N92
            End Get
        End Property
        
        Public ReadOnly Property Erro_N27Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N27
            End Get
        End Property
        
        Public ReadOnly Property Erro_N90Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N90
            End Get
        End Property
        
        Public ReadOnly Property Erro_N28Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N28
            End Get
        End Property
        
        Public ReadOnly Property Erro_N30Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N30
            End Get
        End Property
        
        Public ReadOnly Property Erro_N31Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N31
            End Get
        End Property
        
        Public ReadOnly Property Erro_N32Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N32
            End Get
        End Property
        
        Public ReadOnly Property Erro_N33Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N33
            End Get
        End Property
        
        Public ReadOnly Property Erro_N34Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N34
            End Get
        End Property
        
        Public ReadOnly Property Erro_N35Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N35
            End Get
        End Property
        
        Public ReadOnly Property Erro_N69Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N69
            End Get
        End Property
        
        Public ReadOnly Property Erro_N36Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N36
            End Get
        End Property
        
        Public ReadOnly Property Erro_N37Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N37
            End Get
        End Property
        
        Public ReadOnly Property Erro_N38Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N38
            End Get
        End Property
        
        Public ReadOnly Property Erro_N39Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N39
            End Get
        End Property
        
        Public ReadOnly Property Erro_N40Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N40
            End Get
        End Property
        
        Public ReadOnly Property Erro_N41Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N41
            End Get
        End Property
        
        Public ReadOnly Property Erro_N42Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N42
            End Get
        End Property
        
        Public ReadOnly Property Erro_N43Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N43
            End Get
        End Property
        
        Public ReadOnly Property Erro_N44Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N44
            End Get
        End Property
        
        Public ReadOnly Property Erro_N45Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N45
            End Get
        End Property
        
        Public ReadOnly Property Erro_N46Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N46
            End Get
        End Property
        
        Public ReadOnly Property Erro_N47Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N47
            End Get
        End Property
        
        Public ReadOnly Property Erro_N50Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N50
            End Get
        End Property
        
        Public ReadOnly Property Erro_N51Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N51
            End Get
        End Property
        
        Public ReadOnly Property Erro_N52Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N52
            End Get
        End Property
        
        Public ReadOnly Property Erro_N53Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N53
            End Get
        End Property
        
        Public ReadOnly Property Erro_N54Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N54
            End Get
        End Property
        
        Public ReadOnly Property Erro_N55Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N55
            End Get
        End Property
        
        Public ReadOnly Property Erro_N57Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N57
            End Get
        End Property
        
        Public ReadOnly Property Erro_N58Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N58
            End Get
        End Property
        
        Public ReadOnly Property Erro_N61Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N61
            End Get
        End Property
        
        Public ReadOnly Property Erro_N64Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N64
            End Get
        End Property
        
        Public ReadOnly Property Erro_N66Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N66
            End Get
        End Property
        
        Public ReadOnly Property Erro_N62Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N62
            End Get
        End Property
        
        Public ReadOnly Property Erro_N63Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N63
            End Get
        End Property
        
        Public ReadOnly Property Erro_N67Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N67
            End Get
        End Property
        
        Public ReadOnly Property Erro_N70Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N70
            End Get
        End Property
        
        Public ReadOnly Property Erro_N72Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N72
            End Get
        End Property
        
        Public ReadOnly Property Erro_N73Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N73
            End Get
        End Property
        
        Public ReadOnly Property Erro_N84Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N84
            End Get
        End Property
        
        Public ReadOnly Property Erro_N74Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N74
            End Get
        End Property
        
        Public ReadOnly Property Erro_N75Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N75
            End Get
        End Property
        
        Public ReadOnly Property Erro_N76Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N76
            End Get
        End Property
        
        Public ReadOnly Property Erro_N77Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N77
            End Get
        End Property
        
        Public ReadOnly Property Erro_N78Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N78
            End Get
        End Property
        
        Public ReadOnly Property Erro_N68Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N68
            End Get
        End Property
        
        Public ReadOnly Property Erro_N79Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N79
            End Get
        End Property
        
        Public ReadOnly Property Erro_N97Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N97
            End Get
        End Property
        
        Public ReadOnly Property Erro_N80Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N80
            End Get
        End Property
        
        Public ReadOnly Property Erro_N81Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N81
            End Get
        End Property
        
        Public ReadOnly Property Erro_N82Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N82
            End Get
        End Property
        
        Public ReadOnly Property Erro_N83Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_N83
            End Get
        End Property
        
        Public ReadOnly Property Bil_N03Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N03
            End Get
        End Property
        
        Public ReadOnly Property Bil_N98Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N98
            End Get
        End Property
        
        Public ReadOnly Property Bil_N06Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N06
            End Get
        End Property
        
        Public ReadOnly Property Bil_N08Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N08
            End Get
        End Property
        
        Public ReadOnly Property Bil_N12Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N12
            End Get
        End Property
        
        Public ReadOnly Property Bil_N13Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N13
            End Get
        End Property
        
        Public ReadOnly Property Bil_N14Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N14
            End Get
        End Property
        
        Public ReadOnly Property Bil_N15Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N15
            End Get
        End Property
        
        Public ReadOnly Property Bil_N16Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N16
            End Get
        End Property
        
        Public ReadOnly Property Bil_N20Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N20
            End Get
        End Property
        
        Public ReadOnly Property Bil_N22Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N22
            End Get
        End Property
        
        Public ReadOnly Property Bil_N23Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N23
            End Get
        End Property
        
        Public ReadOnly Property Bil_N26Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N26
            End Get
        End Property
        
        Public ReadOnly Property Bil_N65Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N65
            End Get
        End Property
        
        Public ReadOnly Property Bil_N92Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N92
            End Get
        End Property
        
        Public ReadOnly Property Bil_N27Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N27
            End Get
        End Property
        
        Public ReadOnly Property Bil_N28Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N28
            End Get
        End Property
        
        Public ReadOnly Property Bil_N34Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N34
            End Get
        End Property
        
        Public ReadOnly Property Bil_N69Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N69
            End Get
        End Property
        
        Public ReadOnly Property Bil_N35Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N35
            End Get
        End Property
        
        Public ReadOnly Property Bil_N37Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N37
            End Get
        End Property
        
        Public ReadOnly Property Bil_N38Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N38
            End Get
        End Property
        
        Public ReadOnly Property Bil_N40Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N40
            End Get
        End Property
        
        Public ReadOnly Property Bil_N41Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N41
            End Get
        End Property
        
        Public ReadOnly Property Bil_N42Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N42
            End Get
        End Property
        
        Public ReadOnly Property Bil_N44Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N44
            End Get
        End Property
        
        Public ReadOnly Property Bil_N46Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N46
            End Get
        End Property
        
        Public ReadOnly Property Bil_N52Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N52
            End Get
        End Property
        
        Public ReadOnly Property Bil_N53Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N53
            End Get
        End Property
        
        Public ReadOnly Property Bil_N55Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N55
            End Get
        End Property
        
        Public ReadOnly Property Bil_N64Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N64
            End Get
        End Property
        
        Public ReadOnly Property Bil_N67Column() As System.Data.DataColumn
            Get
                Return Me.dcBil_N67
            End Get
        End Property
        
        Public ReadOnly Property RichC_B01Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B01
            End Get
        End Property
        
        Public ReadOnly Property RichC_B02Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B02
            End Get
        End Property
        
        Public ReadOnly Property RichC_B16Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B16
            End Get
        End Property
        
        Public ReadOnly Property RichC_B17Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B17
            End Get
        End Property
        
        Public ReadOnly Property RichC_B03Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B03
            End Get
        End Property
        
        Public ReadOnly Property RichC_B18Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B18
            End Get
        End Property
        
        Public ReadOnly Property RichC_B19Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B19
            End Get
        End Property
        
        Public ReadOnly Property RichC_B20Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B20
            End Get
        End Property
        
        Public ReadOnly Property RichC_B04Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B04
            End Get
        End Property
        
        Public ReadOnly Property RichC_B05Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B05
            End Get
        End Property
        
        Public ReadOnly Property RichC_B06Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B06
            End Get
        End Property
        
        Public ReadOnly Property RichC_B07Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B07
            End Get
        End Property
        
        Public ReadOnly Property RichC_B08Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B08
            End Get
        End Property
        
        Public ReadOnly Property RichC_B09Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B09
            End Get
        End Property
        
        Public ReadOnly Property RichC_B11Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B11
            End Get
        End Property
        
        Public ReadOnly Property RichC_B12Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B12
            End Get
        End Property
        
        Public ReadOnly Property RichC_B13Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B13
            End Get
        End Property
        
        Public ReadOnly Property RichC_B14Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B14
            End Get
        End Property
        
        Public ReadOnly Property RichC_B15Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B15
            End Get
        End Property
        
        Public ReadOnly Property RichC_B10Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B10
            End Get
        End Property
        
        Public ReadOnly Property CompC_B01Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B01
            End Get
        End Property
        
        Public ReadOnly Property CompC_B02Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B02
            End Get
        End Property
        
        Public ReadOnly Property CompC_B16Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B16
            End Get
        End Property
        
        Public ReadOnly Property CompC_B17Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B17
            End Get
        End Property
        
        Public ReadOnly Property CompC_B03Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B03
            End Get
        End Property
        
        Public ReadOnly Property CompC_B18Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B18
            End Get
        End Property
        
        Public ReadOnly Property CompC_B19Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B19
            End Get
        End Property
        
        Public ReadOnly Property CompC_B20Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B20
            End Get
        End Property
        
        Public ReadOnly Property CompC_B04Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B04
            End Get
        End Property
        
        Public ReadOnly Property CompC_B05Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B05
            End Get
        End Property
        
        Public ReadOnly Property CompC_B06Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B06
            End Get
        End Property
        
        Public ReadOnly Property CompC_B07Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B07
            End Get
        End Property
        
        Public ReadOnly Property CompC_B08Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B08
            End Get
        End Property
        
        Public ReadOnly Property CompC_B09Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B09
            End Get
        End Property
        
        Public ReadOnly Property CompC_B11Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B11
            End Get
        End Property
        
        Public ReadOnly Property CompC_B12Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B12
            End Get
        End Property
        
        Public ReadOnly Property CompC_B13Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B13
            End Get
        End Property
        
        Public ReadOnly Property CompC_B14Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B14
            End Get
        End Property
        
        Public ReadOnly Property CompC_B15Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B15
            End Get
        End Property
        
        Public ReadOnly Property CompC_B10Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B10
            End Get
        End Property
        
        Public ReadOnly Property RaccordoPdcCeeColumn() As System.Data.DataColumn
            Get
                Return Me.dcRaccordoPdcCee
            End Get
        End Property
        
        Public ReadOnly Property ScRettiContColumn() As System.Data.DataColumn
            Get
                Return Me.dcScRettiCont
            End Get
        End Property
        
        Public ReadOnly Property CodiceProfiloColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodiceProfilo
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc11Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc11
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc16Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc16
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc09Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc09
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc17Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc17
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc18Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc18
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc15Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc15
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc10Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc10
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc14Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc14
            End Get
        End Property
        
        Public ReadOnly Property FirmaDocColumn() As System.Data.DataColumn
            Get
                Return Me.dcFirmaDoc
            End Get
        End Property
        
        Public ReadOnly Property LinguaDocumentiColumn() As System.Data.DataColumn
            Get
                Return Me.dcLinguaDocumenti
            End Get
        End Property
        
        Public ReadOnly Property BilancioOrdColumn() As System.Data.DataColumn
            Get
                Return Me.dcBilancioOrd
            End Get
        End Property
        
        Public ReadOnly Property BilancioAbbColumn() As System.Data.DataColumn
            Get
                Return Me.dcBilancioAbb
            End Get
        End Property
        
        Public ReadOnly Property BilancioConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcBilancioCons
            End Get
        End Property
        
        Public ReadOnly Property RelaReviConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcRelaReviCons
            End Get
        End Property
        
        Public ReadOnly Property Filler16Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller16
            End Get
        End Property
        
        Public ReadOnly Property RelaColleConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcRelaColleCons
            End Get
        End Property
        
        Public ReadOnly Property TipoDocAlleConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDocAlleCons
            End Get
        End Property
        
        Public ReadOnly Property RelaGestConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcRelaGestCons
            End Get
        End Property
        
        Public ReadOnly Property VerbApproConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcVerbApproCons
            End Get
        End Property
        
        Public ReadOnly Property FirmaDocConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcFirmaDocCons
            End Get
        End Property
        
        Public ReadOnly Property Filler17Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller17
            End Get
        End Property
        
        Public ReadOnly Property RichC_N01Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N01
            End Get
        End Property
        
        Public ReadOnly Property RichC_N02Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N02
            End Get
        End Property
        
        Public ReadOnly Property RichC_N03Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N03
            End Get
        End Property
        
        Public ReadOnly Property RichC_N04Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N04
            End Get
        End Property
        
        Public ReadOnly Property RichC_N06Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N06
            End Get
        End Property
        
        Public ReadOnly Property RichC_N05Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N05
            End Get
        End Property
        
        Public ReadOnly Property RichC_N07Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N07
            End Get
        End Property
        
        Public ReadOnly Property RichC_N08Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N08
            End Get
        End Property
        
        Public ReadOnly Property RichC_N09Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N09
            End Get
        End Property
        
        Public ReadOnly Property RichC_N10Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N10
            End Get
        End Property
        
        Public ReadOnly Property RichC_N11Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N11
            End Get
        End Property
        
        Public ReadOnly Property RichC_N12Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N12
            End Get
        End Property
        
        Public ReadOnly Property RichC_N13Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N13
            End Get
        End Property
        
        Public ReadOnly Property RichC_N16Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N16
            End Get
        End Property
        
        Public ReadOnly Property RichC_N18Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N18
            End Get
        End Property
        
        Public ReadOnly Property RichC_N85Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N85
            End Get
        End Property
        
        Public ReadOnly Property RichC_N20Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_N20
            End Get
        End Property
        
    End Class
    
End Class
