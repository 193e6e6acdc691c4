Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property pair_ability() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pair_ability", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property physical() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("physical", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PKM_Female() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PKM_Female", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PKM_Male() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PKM_Male", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PKRS_CURED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PKRS_CURED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property premier() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("premier", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PtFemaleTrainer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PtFemaleTrainer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PtMaleTrainer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PtMaleTrainer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property record() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("record", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("red", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property relax() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("relax", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property royal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("royal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SHINY_PNG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SHINY_PNG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property shock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sinnoh_champ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sinnoh_champ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sky() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sky", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smart_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smart_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smart_hyper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smart_hyper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smart_hyper_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smart_hyper_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smart_master() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smart_master", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smart_master_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smart_master_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smart_super() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smart_super", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smart_super_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smart_super_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smartR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smartR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property snooze() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("snooze", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property special() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("special", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Spinda_Spot_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinda_Spot_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Spinda_Spot_1_Shiny() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinda_Spot_1_Shiny", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Spinda_Spot_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinda_Spot_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Spinda_Spot_2_Shiny() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinda_Spot_2_Shiny", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Spinda_Spot_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinda_Spot_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Spinda_Spot_3_Shiny() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinda_Spot_3_Shiny", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Spinda_Spot_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinda_Spot_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Spinda_Spot_4_Shiny() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinda_Spot_4_Shiny", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SpindaM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpindaM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SpindaMS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpindaMS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Square() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Square", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Square0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Square0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Square1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Square1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Star() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Star", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Star0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Star0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Star1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Star1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stBurn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stBurn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stFrozen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stFrozen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stParalysis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stParalysis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stPoison() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stPoison", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stSleep() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stSleep", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tough() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tough", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tough_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tough_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tough_hyper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tough_hyper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tough_hyper_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tough_hyper_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tough_master() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tough_master", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tough_master_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tough_master_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tough_super() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tough_super", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tough_super_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tough_super_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property toughR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("toughR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Triangle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Triangle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Triangle0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Triangle0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Triangle1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Triangle1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Type17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Type17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property victory() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("victory", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property winning() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winning", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property world() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("world", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property world_ability() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("world_ability", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Backyard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Backyard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Beach() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Beach", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Cave() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Cave", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Checks() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Checks", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_City() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_City", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Crag() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Crag", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Desert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Desert", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Forest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Forest", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Legend() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Legend", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Machine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Machine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Nostalgic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Nostalgic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Pikapika() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Pikapika", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Platinum_Contest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Platinum_Contest", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Platinum_Croagunk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Platinum_Croagunk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Platinum_Giratina_Origin_Forme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Platinum_Giratina_Origin_Forme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Platinum_Pikachu_Family() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Platinum_Pikachu_Family", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Platinum_Red_Blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Platinum_Red_Blue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Platinum_Starters() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Platinum_Starters", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Platinum_Team_Galactic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Platinum_Team_Galactic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Platinum_Torn_World() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Platinum_Torn_World", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Poké_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Poké_Center", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_River() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_River", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Savanna() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Savanna", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Seafloor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Seafloor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Simple() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Simple", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Sky() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Sky", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Snow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Snow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Space() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Space", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Team_Galactic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Team_Galactic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WP_Torchic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WP_Torchic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
