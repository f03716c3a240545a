Partial Public Class DataSet_Sekkeisyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T031DataTable
        Inherits Global.System.Data.TypedTableBase(Of T031Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnL001 As Global.System.Data.DataColumn
        
        Private columnA001 As Global.System.Data.DataColumn
        
        Private columnA006 As Global.System.Data.DataColumn
        
        Private columnA007 As Global.System.Data.DataColumn
        
        Private columnA008 As Global.System.Data.DataColumn
        
        Private columnL006 As Global.System.Data.DataColumn
        
        Private columnL007 As Global.System.Data.DataColumn
        
        Private columnI000 As Global.System.Data.DataColumn
        
        Private columnI001 As Global.System.Data.DataColumn
        
        Private columnI002 As Global.System.Data.DataColumn
        
        Private columnI003 As Global.System.Data.DataColumn
        
        Private columnI004 As Global.System.Data.DataColumn
        
        Private columnI005 As Global.System.Data.DataColumn
        
        Private columnD000 As Global.System.Data.DataColumn
        
        Private columnD001 As Global.System.Data.DataColumn
        
        Private columnD010 As Global.System.Data.DataColumn
        
        Private columnD011 As Global.System.Data.DataColumn
        
        Private columnD012 As Global.System.Data.DataColumn
        
        Private columnD013 As Global.System.Data.DataColumn
        
        Private columnD014 As Global.System.Data.DataColumn
        
        Private columnD015 As Global.System.Data.DataColumn
        
        Private columnE010 As Global.System.Data.DataColumn
        
        Private columnC010 As Global.System.Data.DataColumn
        
        Private columnC011 As Global.System.Data.DataColumn
        
        Private columnI010 As Global.System.Data.DataColumn
        
        Private columnI011 As Global.System.Data.DataColumn
        
        Private columnL010 As Global.System.Data.DataColumn
        
        Private columnI015 As Global.System.Data.DataColumn
        
        Private columnI016 As Global.System.Data.DataColumn
        
        Private columnI020 As Global.System.Data.DataColumn
        
        Private columnI021 As Global.System.Data.DataColumn
        
        Private columnI022 As Global.System.Data.DataColumn
        
        Private columnI023 As Global.System.Data.DataColumn
        
        Private columnI030 As Global.System.Data.DataColumn
        
        Private columnI031 As Global.System.Data.DataColumn
        
        Private columnI032 As Global.System.Data.DataColumn
        
        Private columnI033 As Global.System.Data.DataColumn
        
        Private columnI040 As Global.System.Data.DataColumn
        
        Private columnI041 As Global.System.Data.DataColumn
        
        Private columnI042 As Global.System.Data.DataColumn
        
        Private columnI043 As Global.System.Data.DataColumn
        
        Private columnI050 As Global.System.Data.DataColumn
        
        Private columnI051 As Global.System.Data.DataColumn
        
        Private columnI052 As Global.System.Data.DataColumn
        
        Private columnI053 As Global.System.Data.DataColumn
        
        Private columnI054 As Global.System.Data.DataColumn
        
        Private columnI055 As Global.System.Data.DataColumn
        
        Private columnI060 As Global.System.Data.DataColumn
        
        Private columnI061 As Global.System.Data.DataColumn
        
        Private columnI062 As Global.System.Data.DataColumn
        
        Private columnI063 As Global.System.Data.DataColumn
        
        Private columnI064 As Global.System.Data.DataColumn
        
        Private columnI065 As Global.System.Data.DataColumn
        
        Private columnL020 As Global.System.Data.DataColumn
        
        Private columnL021 As Global.System.Data.DataColumn
        
        Private columnL022 As Global.System.Data.DataColumn
        
        Private columnL023 As Global.System.Data.DataColumn
        
        Private columnL024 As Global.System.Data.DataColumn
        
        Private columnL025 As Global.System.Data.DataColumn
        
        Private columnL026 As Global.System.Data.DataColumn
        
        Private columnL027 As Global.System.Data.DataColumn
        
        Private columnL028 As Global.System.Data.DataColumn
        
        Private columnL029 As Global.System.Data.DataColumn
        
        Private columnL030 As Global.System.Data.DataColumn
        
        Private columnA010 As Global.System.Data.DataColumn
        
        Private columnA011 As Global.System.Data.DataColumn
        
        Private columnA012 As Global.System.Data.DataColumn
        
        Private columnA013 As Global.System.Data.DataColumn
        
        Private columnA014 As Global.System.Data.DataColumn
        
        Private columnA015 As Global.System.Data.DataColumn
        
        Private columnM010 As Global.System.Data.DataColumn
        
        Private columnM011 As Global.System.Data.DataColumn
        
        Private columnM012 As Global.System.Data.DataColumn
        
        Private columnM013 As Global.System.Data.DataColumn
        
        Private columnM014 As Global.System.Data.DataColumn
        
        Private columnM015 As Global.System.Data.DataColumn
        
        Private columnM020 As Global.System.Data.DataColumn
        
        Private columnM021 As Global.System.Data.DataColumn
        
        Private columnM022 As Global.System.Data.DataColumn
        
        Private columnM023 As Global.System.Data.DataColumn
        
        Private columnM024 As Global.System.Data.DataColumn
        
        Private columnM025 As Global.System.Data.DataColumn
        
        Private columnM030 As Global.System.Data.DataColumn
        
        Private columnM031 As Global.System.Data.DataColumn
        
        Private columnM032 As Global.System.Data.DataColumn
        
        Private columnM033 As Global.System.Data.DataColumn
        
        Private columnM034 As Global.System.Data.DataColumn
        
        Private columnM035 As Global.System.Data.DataColumn
        
        Private columnM100 As Global.System.Data.DataColumn
        
        Private columnM101 As Global.System.Data.DataColumn
        
        Private columnM102 As Global.System.Data.DataColumn
        
        Private columnM103 As Global.System.Data.DataColumn
        
        Private columnM104 As Global.System.Data.DataColumn
        
        Private columnM105 As Global.System.Data.DataColumn
        
        Private columnM106 As Global.System.Data.DataColumn
        
        Private columnM107 As Global.System.Data.DataColumn
        
        Private columnM108 As Global.System.Data.DataColumn
        
        Private columnM109 As Global.System.Data.DataColumn
        
        Private columnM110 As Global.System.Data.DataColumn
        
        Private columnM111 As Global.System.Data.DataColumn
        
        Private columnM112 As Global.System.Data.DataColumn
        
        Private columnM113 As Global.System.Data.DataColumn
        
        Private columnM114 As Global.System.Data.DataColumn
        
        Private columnM115 As Global.System.Data.DataColumn
        
        Private columnM116 As Global.System.Data.DataColumn
        
        Private columnM117 As Global.System.Data.DataColumn
        
        Private columnM118 As Global.System.Data.DataColumn
        
        Private columnM119 As Global.System.Data.DataColumn
        
        Private columnM150 As Global.System.Data.DataColumn
        
        Private columnM151 As Global.System.Data.DataColumn
        
        Private columnM152 As Global.System.Data.DataColumn
        
        Private columnM153 As Global.System.Data.DataColumn
        
        Private columnM154 As Global.System.Data.DataColumn
        
        Private columnM155 As Global.System.Data.DataColumn
        
        Private columnM156 As Global.System.Data.DataColumn
        
        Private columnM157 As Global.System.Data.DataColumn
        
        Private columnM158 As Global.System.Data.DataColumn
        
        Private columnM159 As Global.System.Data.DataColumn
        
        Private columnS010 As Global.System.Data.DataColumn
        
        Private columnS020 As Global.System.Data.DataColumn
        
        Private columnS021 As Global.System.Data.DataColumn
        
        Private columnS022 As Global.System.Data.DataColumn
        
        Private columnS023 As Global.System.Data.DataColumn
        
        Private columnS024 As Global.System.Data.DataColumn
        
        Private columnS030 As Global.System.Data.DataColumn
        
        Private columnS031 As Global.System.Data.DataColumn
        
        Private columnS032 As Global.System.Data.DataColumn
        
        Private columnS033 As Global.System.Data.DataColumn
        
        Private columnS034 As Global.System.Data.DataColumn
        
        Private columnS035 As Global.System.Data.DataColumn
        
        Private columnS036 As Global.System.Data.DataColumn
        
        Private columnS037 As Global.System.Data.DataColumn
        
        Private columnS038 As Global.System.Data.DataColumn
        
        Private columnS039 As Global.System.Data.DataColumn
        
        Private columnM900 As Global.System.Data.DataColumn
        
        Private columnA016 As Global.System.Data.DataColumn
        
        Private columnA017 As Global.System.Data.DataColumn
        
        Private columnA018 As Global.System.Data.DataColumn
        
        Private columnA019 As Global.System.Data.DataColumn
        
        Private columnA020 As Global.System.Data.DataColumn
        
        Private columnI012 As Global.System.Data.DataColumn
        
        Private columnI013 As Global.System.Data.DataColumn
        
        Private columnL011 As Global.System.Data.DataColumn
        
        Private columnI017 As Global.System.Data.DataColumn
        
        Private columnI018 As Global.System.Data.DataColumn
        
        Private columnI056 As Global.System.Data.DataColumn
        
        Private columnI057 As Global.System.Data.DataColumn
        
        Private columnI058 As Global.System.Data.DataColumn
        
        Private columnI059 As Global.System.Data.DataColumn
        
        Private columnI066 As Global.System.Data.DataColumn
        
        Private columnI067 As Global.System.Data.DataColumn
        
        Private columnI068 As Global.System.Data.DataColumn
        
        Private columnI069 As Global.System.Data.DataColumn
        
        Private columnI070 As Global.System.Data.DataColumn
        
        Private columnI071 As Global.System.Data.DataColumn
        
        Private columnI072 As Global.System.Data.DataColumn
        
        Private columnI073 As Global.System.Data.DataColumn
        
        Private columnI074 As Global.System.Data.DataColumn
        
        Private columnI075 As Global.System.Data.DataColumn
        
        Private columnI076 As Global.System.Data.DataColumn
        
        Private columnI077 As Global.System.Data.DataColumn
        
        Private columnI078 As Global.System.Data.DataColumn
        
        Private columnI079 As Global.System.Data.DataColumn
        
        Private columnI080 As Global.System.Data.DataColumn
        
        Private columnI081 As Global.System.Data.DataColumn
        
        Private columnI082 As Global.System.Data.DataColumn
        
        Private columnI083 As Global.System.Data.DataColumn
        
        Private columnI084 As Global.System.Data.DataColumn
        
        Private columnI085 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnB000 = MyBase.Columns("B000")
            Me.columnL000 = MyBase.Columns("L000")
            Me.columnL001 = MyBase.Columns("L001")
            Me.columnA001 = MyBase.Columns("A001")
            Me.columnA006 = MyBase.Columns("A006")
            Me.columnA007 = MyBase.Columns("A007")
            Me.columnA008 = MyBase.Columns("A008")
            Me.columnL006 = MyBase.Columns("L006")
            Me.columnL007 = MyBase.Columns("L007")
            Me.columnI000 = MyBase.Columns("I000")
            Me.columnI001 = MyBase.Columns("I001")
            Me.columnI002 = MyBase.Columns("I002")
            Me.columnI003 = MyBase.Columns("I003")
            Me.columnI004 = MyBase.Columns("I004")
            Me.columnI005 = MyBase.Columns("I005")
            Me.columnD000 = MyBase.Columns("D000")
            Me.columnD001 = MyBase.Columns("D001")
            Me.columnD010 = MyBase.Columns("D010")
            Me.columnD011 = MyBase.Columns("D011")
            Me.columnD012 = MyBase.Columns("D012")
            Me.columnD013 = MyBase.Columns("D013")
            Me.columnD014 = MyBase.Columns("D014")
            Me.columnD015 = MyBase.Columns("D015")
            Me.columnE010 = MyBase.Columns("E010")
            Me.columnC010 = MyBase.Columns("C010")
            Me.columnC011 = MyBase.Columns("C011")
            Me.columnI010 = MyBase.Columns("I010")
            Me.columnI011 = MyBase.Columns("I011")
            Me.columnL010 = MyBase.Columns("L010")
            Me.columnI015 = MyBase.Columns("I015")
            Me.columnI016 = MyBase.Columns("I016")
            Me.columnI020 = MyBase.Columns("I020")
            Me.columnI021 = MyBase.Columns("I021")
            Me.columnI022 = MyBase.Columns("I022")
            Me.columnI023 = MyBase.Columns("I023")
            Me.columnI030 = MyBase.Columns("I030")
            Me.columnI031 = MyBase.Columns("I031")
            Me.columnI032 = MyBase.Columns("I032")
            Me.columnI033 = MyBase.Columns("I033")
            Me.columnI040 = MyBase.Columns("I040")
            Me.columnI041 = MyBase.Columns("I041")
            Me.columnI042 = MyBase.Columns("I042")
            Me.columnI043 = MyBase.Columns("I043")
            Me.columnI050 = MyBase.Columns("I050")
            Me.columnI051 = MyBase.Columns("I051")
            Me.columnI052 = MyBase.Columns("I052")
            Me.columnI053 = MyBase.Columns("I053")
            Me.columnI054 = MyBase.Columns("I054")
            Me.columnI055 = MyBase.Columns("I055")
            Me.columnI060 = MyBase.Columns("I060")
            Me.columnI061 = MyBase.Columns("I061")
            Me.columnI062 = MyBase.Columns("I062")
            Me.columnI063 = MyBase.Columns("I063")
            Me.columnI064 = MyBase.Columns("I064")
            Me.columnI065 = MyBase.Columns("I065")
            Me.columnL020 = MyBase.Columns("L020")
            Me.columnL021 = MyBase.Columns("L021")
            Me.columnL022 = MyBase.Columns("L022")
            Me.columnL023 = MyBase.Columns("L023")
            Me.columnL024 = MyBase.Columns("L024")
            Me.columnL025 = MyBase.Columns("L025")
            Me.columnL026 = MyBase.Columns("L026")
            Me.columnL027 = MyBase.Columns("L027")
            Me.columnL028 = MyBase.Columns("L028")
            Me.columnL029 = MyBase.Columns("L029")
            Me.columnL030 = MyBase.Columns("L030")
            Me.columnA010 = MyBase.Columns("A010")
            Me.columnA011 = MyBase.Columns("A011")
            Me.columnA012 = MyBase.Columns("A012")
            Me.columnA013 = MyBase.Columns("A013")
            Me.columnA014 = MyBase.Columns("A014")
            Me.columnA015 = MyBase.Columns("A015")
            Me.columnM010 = MyBase.Columns("M010")
            Me.columnM011 = MyBase.Columns("M011")
            Me.columnM012 = MyBase.Columns("M012")
            Me.columnM013 = MyBase.Columns("M013")
            Me.columnM014 = MyBase.Columns("M014")
            Me.columnM015 = MyBase.Columns("M015")
            Me.columnM020 = MyBase.Columns("M020")
            Me.columnM021 = MyBase.Columns("M021")
            Me.columnM022 = MyBase.Columns("M022")
            Me.columnM023 = MyBase.Columns("M023")
            Me.columnM024 = MyBase.Columns("M024")
            Me.columnM025 = MyBase.Columns("M025")
            Me.columnM030 = MyBase.Columns("M030")
            Me.columnM031 = MyBase.Columns("M031")
            Me.columnM032 = MyBase.Columns("M032")
            Me.columnM033 = MyBase.Columns("M033")
            Me.columnM034 = MyBase.Columns("M034")
            Me.columnM035 = MyBase.Columns("M035")
            Me.columnM100 = MyBase.Columns("M100")
            Me.columnM101 = MyBase.Columns("M101")
            Me.columnM102 = MyBase.Columns("M102")
            Me.columnM103 = MyBase.Columns("M103")
            Me.columnM104 = MyBase.Columns("M104")
            Me.columnM105 = MyBase.Columns("M105")
            Me.columnM106 = MyBase.Columns("M106")
            Me.columnM107 = MyBase.Columns("M107")
            Me.columnM108 = MyBase.Columns("M108")
            Me.columnM109 = MyBase.Columns("M109")
            Me.columnM110 = MyBase.Columns("M110")
            Me.columnM111 = MyBase.Columns("M111")
            Me.columnM112 = MyBase.Columns("M112")
            Me.columnM113 = MyBase.Columns("M113")
            Me.columnM114 = MyBase.Columns("M114")
            Me.columnM115 = MyBase.Columns("M115")
            Me.columnM116 = MyBase.Columns("M116")
            Me.columnM117 = MyBase.Columns("M117")
            Me.columnM118 = MyBase.Columns("M118")
            Me.columnM119 = MyBase.Columns("M119")
            Me.columnM150 = MyBase.Columns("M150")
            Me.columnM151 = MyBase.Columns("M151")
            Me.columnM152 = MyBase.Columns("M152")
            Me.columnM153 = MyBase.Columns("M153")
            Me.columnM154 = MyBase.Columns("M154")
            Me.columnM155 = MyBase.Columns("M155")
            Me.columnM156 = MyBase.Columns("M156")
            Me.columnM157 = MyBase.Columns("M157")
            Me.columnM158 = MyBase.Columns("M158")
            Me.columnM159 = MyBase.Columns("M159")
            Me.columnS010 = MyBase.Columns("S010")
            Me.columnS020 = MyBase.Columns("S020")
            Me.columnS021 = MyBase.Columns("S021")
            Me.columnS022 = MyBase.Columns("S022")
            Me.columnS023 = MyBase.Columns("S023")
            Me.columnS024 = MyBase.Columns("S024")
            Me.columnS030 = MyBase.Columns("S030")
            Me.columnS031 = MyBase.Columns("S031")
            Me.columnS032 = MyBase.Columns("S032")
            Me.columnS033 = MyBase.Columns("S033")
            Me.columnS034 = MyBase.Columns("S034")
            Me.columnS035 = MyBase.Columns("S035")
            Me.columnS036 = MyBase.Columns("S036")
            Me.columnS037 = MyBase.Columns("S037")
            Me.columnS038 = MyBase.Columns("S038")
            Me.columnS039 = MyBase.Columns("S039")
            Me.columnM900 = MyBase.Columns("M900")
            Me.columnA016 = MyBase.Columns("A016")
            Me.columnA017 = MyBase.Columns("A017")
            Me.columnA018 = MyBase.Columns("A018")
            Me.columnA019 = MyBase.Columns("A019")
            Me.columnA020 = MyBase.Columns("A020")
            Me.columnI012 = MyBase.Columns("I012")
            Me.columnI013 = MyBase.Columns("I013")
            Me.columnL011 = MyBase.Columns("L011")
            Me.columnI017 = MyBase.Columns("I017")
            Me.columnI018 = MyBase.Columns("I018")
            Me.columnI056 = MyBase.Columns("I056")
            Me.columnI057 = MyBase.Columns("I057")
            Me.columnI058 = MyBase.Columns("I058")
            Me.columnI059 = MyBase.Columns("I059")
            Me.columnI066 = MyBase.Columns("I066")
            Me.columnI067 = MyBase.Columns("I067")
            Me.columnI068 = MyBase.Columns("I068")
            Me.columnI069 = MyBase.Columns("I069")
            Me.columnI070 = MyBase.Columns("I070")
            Me.columnI071 = MyBase.Columns("I071")
            Me.columnI072 = MyBase.Columns("I072")
            Me.columnI073 = MyBase.Columns("I073")
            Me.columnI074 = MyBase.Columns("I074")
            Me.columnI075 = MyBase.Columns("I075")
            Me.columnI076 = MyBase.Columns("I076")
            Me.columnI077 = MyBase.Columns("I077")
            Me.columnI078 = MyBase.Columns("I078")
            Me.columnI079 = MyBase.Columns("I079")
            Me.columnI080 = MyBase.Columns("I080")
            Me.columnI081 = MyBase.Columns("I081")
            Me.columnI082 = MyBase.Columns("I082")
            Me.columnI083 = MyBase.Columns("I083")
            Me.columnI084 = MyBase.Columns("I084")
            Me.columnI085 = MyBase.Columns("I085")
            Me.columnI086 = MyBase.Columns("I086")
            Me.columnI087 = MyBase.Columns("I087")
            Me.columnI088 = MyBase.Columns("I088")
            Me.columnI089 = MyBase.Columns("I089")
            Me.columnL031 = MyBase.Columns("L031")
            Me.columnL032 = MyBase.Columns("L032")
            Me.columnL033 = MyBase.Columns("L033")
            Me.columnL034 = MyBase.Columns("L034")
            Me.columnL035 = MyBase.Columns("L035")
            Me.columnL036 = MyBase.Columns("L036")
            Me.columnL037 = MyBase.Columns("L037")
            Me.columnL038 = MyBase.Columns("L038")
            Me.columnL039 = MyBase.Columns("L039")
            Me.columnA021 = MyBase.Columns("A021")
            Me.columnA022 = MyBase.Columns("A022")
            Me.columnA023 = MyBase.Columns("A023")
            Me.columnA024 = MyBase.Columns("A024")
            Me.columnA025 = MyBase.Columns("A025")
            Me.columnA026 = MyBase.Columns("A026")
            Me.columnA027 = MyBase.Columns("A027")
            Me.columnA028 = MyBase.Columns("A028")
            Me.columnA029 = MyBase.Columns("A029")
            Me.columnA030 = MyBase.Columns("A030")
            Me.columnA031 = MyBase.Columns("A031")
            Me.columnA032 = MyBase.Columns("A032")
            Me.columnA033 = MyBase.Columns("A033")
            Me.columnA034 = MyBase.Columns("A034")
            Me.columnA035 = MyBase.Columns("A035")
            Me.columnA036 = MyBase.Columns("A036")
            Me.columnA037 = MyBase.Columns("A037")
            Me.columnA038 = MyBase.Columns("A038")
            Me.columnA039 = MyBase.Columns("A039")
            Me.columnA040 = MyBase.Columns("A040")
            Me.columnA041 = MyBase.Columns("A041")
            Me.columnA042 = MyBase.Columns("A042")
            Me.columnA043 = MyBase.Columns("A043")
            Me.columnA044 = MyBase.Columns("A044")
            Me.columnA045 = MyBase.Columns("A045")
            Me.columnA046 = MyBase.Columns("A046")
            Me.columnA047 = MyBase.Columns("A047")
            Me.columnA048 = MyBase.Columns("A048")
            Me.columnA049 = MyBase.Columns("A049")
        End Sub
        
    End Class
    
End Class
