    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResourceStrings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GameBooster.Properties.Resources", GetType(ResourceStrings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property LocalizedString001() As String
            Get
                Return ResourceManager.GetString("_lthUHbb3gkvInVDmPdWOxFt0JFTHKrsQVR7WbFIZbT_Q", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString002() As String
            Get
                Return ResourceManager.GetString("_icc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString003() As String
            Get
                Return ResourceManager.GetString("_icd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString004() As String
            Get
                Return ResourceManager.GetString("_PZizztWTz3yjYIMkjY5dMQ_I2XEWro8nXiJlAiTnYDLU", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString005() As String
            Get
                Return ResourceManager.GetString("_ice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString006() As String
            Get
                Return ResourceManager.GetString("_icf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString007() As String
            Get
                Return ResourceManager.GetString("_EPzro9pbvawJGWWFqjDbcP2bLimYMkUFhNk6pHOm21jz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString008() As String
            Get
                Return ResourceManager.GetString("_icg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString009() As String
            Get
                Return ResourceManager.GetString("_ich", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString010() As String
            Get
                Return ResourceManager.GetString("_ici", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString011() As String
            Get
                Return ResourceManager.GetString("_CFJSxowLOt23jlecVZy7FfY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString012() As String
            Get
                Return ResourceManager.GetString("_wehKwLDsCkg88L7l75TCfo9oQzXojixIZK_sII3FqTm_", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString013() As String
            Get
                Return ResourceManager.GetString("_icj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString014() As String
            Get
                Return ResourceManager.GetString("_t2UHRc5ENGdN1BvAfByKxWs", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString015() As String
            Get
                Return ResourceManager.GetString("_m8H5PnBap5CaaD9Yl7ZVrd0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString016() As String
            Get
                Return ResourceManager.GetString("_ick", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString017() As String
            Get
                Return ResourceManager.GetString("_VS2tn9FGeRKMGmJUVy23uOQyBEufJd7oAW8KYXVJjt3u", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString018() As String
            Get
                Return ResourceManager.GetString("_icl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString019() As String
            Get
                Return ResourceManager.GetString("_icm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString020() As String
            Get
                Return ResourceManager.GetString("_i4lLkNjTzhORJlhGAC1mpEyeRCBmzJNjxhr9HuQR7G0Q", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString021() As String
            Get
                Return ResourceManager.GetString("_uj35hC_MBD1GBWaiFOOh5KGHWhpxmQMuytrGocRETbyn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString022() As String
            Get
                Return ResourceManager.GetString("_BLPmSTanWUOOiHRHKyoRnKaTHec1fIufQMDAr_cC_kSk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString023() As String
            Get
                Return ResourceManager.GetString("_aVseDGtUnfvkqPSlDY0BfSVoMuH75tGytEYxuzfJK0gP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString024() As String
            Get
                Return ResourceManager.GetString("_MaTosC4P_JKdEeNt4th5XCRtp8rspj5igdwYry2YfIYQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString025() As String
            Get
                Return ResourceManager.GetString("_icn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString026() As String
            Get
                Return ResourceManager.GetString("_ico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString027() As String
            Get
                Return ResourceManager.GetString("_M39OwrcIeKQi6TNS8kUJNLc6GgPsUIgl5Z2wH5rp6aj1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString028() As String
            Get
                Return ResourceManager.GetString("_HTFpOfeIygWly7XX0lqqhJ8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString029() As String
            Get
                Return ResourceManager.GetString("_icp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString030() As String
            Get
                Return ResourceManager.GetString("_icq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString031() As String
            Get
                Return ResourceManager.GetString("_kn9bBW5fC8SRakJSXn1CdmW9mWvwlinYHel4N6biKOCc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString032() As String
            Get
                Return ResourceManager.GetString("_icr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString033() As String
            Get
                Return ResourceManager.GetString("_ics", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString034() As String
            Get
                Return ResourceManager.GetString("_ict", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString035() As String
            Get
                Return ResourceManager.GetString("_icu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString036() As String
            Get
                Return ResourceManager.GetString("_icv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString037() As String
            Get
                Return ResourceManager.GetString("_jN1WjprZVKxf2gL1Mll2RPbtuTPO_vcwN6Gnc_rTWCss", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString038() As String
            Get
                Return ResourceManager.GetString("_S6BheRtjGnItRiCWLRgl0M5NvT34SSWBfWaHZgs2g80f", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString039() As String
            Get
                Return ResourceManager.GetString("_hKRss5HV95Ekc77tVhBbZecirYd1YJ2kMHL6VWoonwmI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString040() As String
            Get
                Return ResourceManager.GetString("_icw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString041() As String
            Get
                Return ResourceManager.GetString("_icx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString042() As String
            Get
                Return ResourceManager.GetString("_gS2Vhzi7qg6eQCIwXTTsl6R6QfOoB3VJyL0nDuMKK6td", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString043() As String
            Get
                Return ResourceManager.GetString("_yeZdPqZAKyX0VrAC_FDADdRe2qN37tcJQ_BaokWgP2B2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString044() As String
            Get
                Return ResourceManager.GetString("_lfbG_1rd_po8D1kdLYwI67M", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString045() As String
            Get
                Return ResourceManager.GetString("_icy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString046() As String
            Get
                Return ResourceManager.GetString("_xLgRmblDmlBI7ndz8ykkIdLSIDmTaK4URt8U1ltJSB8_", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString047() As String
            Get
                Return ResourceManager.GetString("_icz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString048() As String
            Get
                Return ResourceManager.GetString("_ida", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString049() As String
            Get
                Return ResourceManager.GetString("_rgEfSOyESRx9uHUbucPhprhTqhMGWF0LD4m6n5KkC78F", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString050() As String
            Get
                Return ResourceManager.GetString("_lCqWoN7cCukZTpsxTFBBA92SKViyo6Gu6B688KwErTeG", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString051() As String
            Get
                Return ResourceManager.GetString("_idb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString052() As String
            Get
                Return ResourceManager.GetString("_idc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString053() As String
            Get
                Return ResourceManager.GetString("_JaaJpmAHggDvVNxzaoToSzvInhVoCLWTXk8zj7inCr5e", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString054() As String
            Get
                Return ResourceManager.GetString("_idd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString055() As String
            Get
                Return ResourceManager.GetString("_ide", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString056() As String
            Get
                Return ResourceManager.GetString("_GJZGLOErCb88EBB8O4t0QvgstgvtvfPtq6E_cGcu1FYP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString057() As String
            Get
                Return ResourceManager.GetString("_idf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString058() As String
            Get
                Return ResourceManager.GetString("_idg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString059() As String
            Get
                Return ResourceManager.GetString("_idh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString060() As String
            Get
                Return ResourceManager.GetString("_idi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString061() As String
            Get
                Return ResourceManager.GetString("_idj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString062() As String
            Get
                Return ResourceManager.GetString("_idk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString063() As String
            Get
                Return ResourceManager.GetString("_T2vpjWTbXtCUym3ayhOq7T0MdaC_GPWrepATlIKnACri", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString064() As String
            Get
                Return ResourceManager.GetString("_idl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString065() As String
            Get
                Return ResourceManager.GetString("_idm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString066() As String
            Get
                Return ResourceManager.GetString("_idn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString067() As String
            Get
                Return ResourceManager.GetString("_d4w_gvWLLYN7yZ3Nc1LmMym2bUZjrzbdbfDPmn5f49Wj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString068() As String
            Get
                Return ResourceManager.GetString("_gjcJeG7Hi7d3xPPA1S54bg8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString069() As String
            Get
                Return ResourceManager.GetString("_ido", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString070() As String
            Get
                Return ResourceManager.GetString("_idp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString071() As String
            Get
                Return ResourceManager.GetString("_nX78zfw6_Af62JjRsqz4Q1hEnwOSRjhBtwLVG0hHoEkw6y9_lVfQIIV5h0Y75oSe7Q", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString072() As String
            Get
                Return ResourceManager.GetString("_JIstHcuRcAvMQAQzG7utbSJuHJjir84eU2es4ER9JZb6dZuoBx2FJKPUHtpOc6vcoA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString073() As String
            Get
                Return ResourceManager.GetString("_idq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString074() As String
            Get
                Return ResourceManager.GetString("_Yi4AJkUuZJqSS5vRDH3893xjQrgx5X1rPV5c8808vNzx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString075() As String
            Get
                Return ResourceManager.GetString("_z0e6xi0JjQxQl1ZqAOd7RWOJQOtd3kYKqJ0LIlqPHOAI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString076() As String
            Get
                Return ResourceManager.GetString("_sE3N473l_ksehgdfHdFP1qoGmn50J4Ea0PvSaH1_gYuqSOCCSukpKb9Lv8XJQ_ZNLg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString077() As String
            Get
                Return ResourceManager.GetString("_eiguTsdehFubNVkajuxnPvtJnFDMNFBB8HeBuRuawFM7VXVP4n5PLRh2_PcywB2Yvg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString078() As String
            Get
                Return ResourceManager.GetString("_FwK5fc1ObHYLDndxTKpsC3F2JbfcK_je_P4oQD4e1hUTPLBfQ74mNuZxAJ1Hvxyj4w", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString079() As String
            Get
                Return ResourceManager.GetString("_T4fbekIZbL4aZj1tBr90UFO5us8OGrxUVNweVipuFd3huIOkVD9K1aC__7hebiUCEg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString080() As String
            Get
                Return ResourceManager.GetString("_idr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString081() As String
            Get
                Return ResourceManager.GetString("_x1kmgbA4K_w6uJ0rtzQA0eUG2fvm7qeWXJwqd4oKDCK5kAnUZjmiAi7igyEHGvhpgQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString082() As String
            Get
                Return ResourceManager.GetString("_ids", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString083() As String
            Get
                Return ResourceManager.GetString("_idt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString084() As String
            Get
                Return ResourceManager.GetString("_idu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString085() As String
            Get
                Return ResourceManager.GetString("_ivPOIYlpYeD_qzt_6nejqQikmmBDVGyTtjO_nurn4gzV", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString086() As String
            Get
                Return ResourceManager.GetString("_hql631_dioTlMms5uy6aIaxNyLWcRngfGRo4be6B7FM6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString087() As String
            Get
                Return ResourceManager.GetString("_idv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString088() As String
            Get
                Return ResourceManager.GetString("_idw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString089() As String
            Get
                Return ResourceManager.GetString("_idx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString090() As String
            Get
                Return ResourceManager.GetString("_idy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString091() As String
            Get
                Return ResourceManager.GetString("_ggNQi78SS34fsS16MHvIdo_8CRjhEI8AiIZKEqoBDQNQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString092() As String
            Get
                Return ResourceManager.GetString("_idz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString093() As String
            Get
                Return ResourceManager.GetString("_iea", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString094() As String
            Get
                Return ResourceManager.GetString("_rL_zg7iEtm86UR1HokB6zQMMmcFQeQOpcaRt2OEC36mYxfEDfitr8HLuPfhlB_89JA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString095() As String
            Get
                Return ResourceManager.GetString("_ieb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString096() As String
            Get
                Return ResourceManager.GetString("_iec", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString097() As String
            Get
                Return ResourceManager.GetString("_rVxG4OLNb0_PPNOidhunCNCI35D6vpJglpVRCTTClNMQwrs3h6EigfusNX4JEHpOFw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString098() As String
            Get
                Return ResourceManager.GetString("_ied", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString099() As String
            Get
                Return ResourceManager.GetString("_iee", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString100() As String
            Get
                Return ResourceManager.GetString("_ief", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString101() As String
            Get
                Return ResourceManager.GetString("_vCN3EFt6onJIOm7tI1A3tiuO2kVPEkWATqk8kL0rY_lY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString102() As String
            Get
                Return ResourceManager.GetString("_JXoIf4jVYJcnOvYm5T3y2coem2RFf49EcbHwGCCYdN0r", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString103() As String
            Get
                Return ResourceManager.GetString("_ieg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString104() As String
            Get
                Return ResourceManager.GetString("_ieh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString105() As String
            Get
                Return ResourceManager.GetString("_mfMBJY8XEj6PfSxukGzL7XikIxe449R0NSe3iTuTEVYw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString106() As String
            Get
                Return ResourceManager.GetString("_hbN4i_4EMkyztkPtoawGbZyuaoShhGgBGsQCpMFR527gKM4QFyu70AP8Uy4PzG8GSQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString107() As String
            Get
                Return ResourceManager.GetString("_iei", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString108() As String
            Get
                Return ResourceManager.GetString("_iej", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString109() As String
            Get
                Return ResourceManager.GetString("_iek", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString110() As String
            Get
                Return ResourceManager.GetString("_iel", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString111() As String
            Get
                Return ResourceManager.GetString("_iem", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString112() As String
            Get
                Return ResourceManager.GetString("_BQq5SuSugG6qhIJ06Yph36D2i90UFmU8J6d7Z6f1I1CHlpi9M2H4eZ00jfsvinUdgQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString113() As String
            Get
                Return ResourceManager.GetString("_ien", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString114() As String
            Get
                Return ResourceManager.GetString("_ieo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString115() As String
            Get
                Return ResourceManager.GetString("_iep", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString116() As String
            Get
                Return ResourceManager.GetString("_fiTTOQPY0ni6Aliz5_Y3HY77hvl6aJsES3IOObw3D_9p", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString117() As String
            Get
                Return ResourceManager.GetString("_6KJ7NrgiFqQt3Asq4RqwjQyEMhB21wCARS9PTIOMq3F", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString118() As String
            Get
                Return ResourceManager.GetString("_GiYgx2mPCBzKnCl8E1RlY8GxhzJQFo7v3uS0eXPK7eYn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString119() As String
            Get
                Return ResourceManager.GetString("_B9uNEcjeVXWq1eP3fchIEuaHhJSqMuUwE9Yvb1bqZQAM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString120() As String
            Get
                Return ResourceManager.GetString("_ieq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString121() As String
            Get
                Return ResourceManager.GetString("_N5bbX1GsNGde1PzhKZk8lI3AlmVEOQAMlxgLkh1Mj5UD4IaVXQIpGEOzlFfAgHTfvA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString122() As String
            Get
                Return ResourceManager.GetString("_ier", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString123() As String
            Get
                Return ResourceManager.GetString("_AmIqnTICxxci9BvSlT8m61DQ6y0gQ7I7Y9qG2zTMEwei", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString124() As String
            Get
                Return ResourceManager.GetString("_ies", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString125() As String
            Get
                Return ResourceManager.GetString("_xbnGx8KCmGcNbkp82uJHnP4w_RgRmbSZZAxOR1dtWx1q", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString126() As String
            Get
                Return ResourceManager.GetString("_HpS9QQkO2wdGoYijz27V8x496eMBqiqcNe8UHLmrQ46PJ5Iig4B3pzONCc8Ljzuq2Q", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString127() As String
            Get
                Return ResourceManager.GetString("_iet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString128() As String
            Get
                Return ResourceManager.GetString("_ieu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString129() As String
            Get
                Return ResourceManager.GetString("_GKI3tEk1qUJ6CPTFqO7T5hkJJK6Qj0V_effPhMH0pcN5sEQIUiYvt6BEXMDgrlLaUQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString130() As String
            Get
                Return ResourceManager.GetString("_gC3g7h_oXTzg7eheaXLOQT191kd_ns00ixbDPBZbMhWt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString131() As String
            Get
                Return ResourceManager.GetString("_iev", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString132() As String
            Get
                Return ResourceManager.GetString("_Stvp7ZziF0y4xK6xdlFFHagZYXNBx00JpCmIlRZMH5tlftr6z1C1O6XVn2y1fiV1kQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString133() As String
            Get
                Return ResourceManager.GetString("_r6OrLEgO9Q15jiyPkRjW4DVq86X8RjKSnpPvdPjt4zOB83iyE4ov1MQr9384gODknQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString134() As String
            Get
                Return ResourceManager.GetString("_HF_srIeiywcw8PuXALG8GtFMgKoojjqplyX1ZX6RjmRd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString135() As String
            Get
                Return ResourceManager.GetString("_SRfkbEHmecad8NarSg4p_FWJaiWV3ucs0WPArgPXJRnE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString136() As String
            Get
                Return ResourceManager.GetString("_qWPrzHZtu72I_Z1h8X5SxN1Gqkwm1ecC6FxlIl_OEGYZ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString137() As String
            Get
                Return ResourceManager.GetString("_iew", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString138() As String
            Get
                Return ResourceManager.GetString("_zs9iGfvAUzRcPEuMTdKa5GWkKeug4fOKy4iNKyyz6Taf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString139() As String
            Get
                Return ResourceManager.GetString("_iex", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString140() As String
            Get
                Return ResourceManager.GetString("_iey", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString141() As String
            Get
                Return ResourceManager.GetString("_yrz34mFdDOGUMYMiE41jneOR7J1is1lOA90lM7X3W2_Y", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString142() As String
            Get
                Return ResourceManager.GetString("_iez", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString143() As String
            Get
                Return ResourceManager.GetString("_ifa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString144() As String
            Get
                Return ResourceManager.GetString("_ifb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString145() As String
            Get
                Return ResourceManager.GetString("_ifc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString146() As String
            Get
                Return ResourceManager.GetString("_ifd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString147() As String
            Get
                Return ResourceManager.GetString("_ife", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString148() As String
            Get
                Return ResourceManager.GetString("_iff", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString149() As String
            Get
                Return ResourceManager.GetString("_ifg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString150() As String
            Get
                Return ResourceManager.GetString("_ifh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString151() As String
            Get
                Return ResourceManager.GetString("_K1xz4eyNmnxVjHTzvg5i9PC_2RWPMBRi7P0uoL8v7c05", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString152() As String
            Get
                Return ResourceManager.GetString("_ifi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString153() As String
            Get
                Return ResourceManager.GetString("_tySN3FnXfLH5c692pOwfnWXtJtr5BQOy2IfR_BQYcdPn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString154() As String
            Get
                Return ResourceManager.GetString("_ifj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString155() As String
            Get
                Return ResourceManager.GetString("_ifk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString156() As String
            Get
                Return ResourceManager.GetString("_ifl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString157() As String
            Get
                Return ResourceManager.GetString("_ifm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString158() As String
            Get
                Return ResourceManager.GetString("_KVLsx28GjTNOo_z1kLOp1EVds9JkEAXifD9iVNueLWga", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString159() As String
            Get
                Return ResourceManager.GetString("_URI27fQKlqehujLbIBeyayV3ncejozbZf7qTAEGtfeWugyOV41prAuOMlwd21_9YPQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString160() As String
            Get
                Return ResourceManager.GetString("_ifn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString161() As String
            Get
                Return ResourceManager.GetString("_ifo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString162() As String
            Get
                Return ResourceManager.GetString("_WxXVIOw0OSy6aqTi6AZKeGEN43gV07OoP6yBdrYNTLmOeq_tUgyyWgRkQ4EnIKWaMw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString163() As String
            Get
                Return ResourceManager.GetString("_nSrnqIEV6oEiObS67iOzoyNwFPwF2odPdA8w1_o4Ctyc2HM19IG2GuoES4dxELLw2A", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString164() As String
            Get
                Return ResourceManager.GetString("_ifp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString165() As String
            Get
                Return ResourceManager.GetString("_ifq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString166() As String
            Get
                Return ResourceManager.GetString("_ifr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString167() As String
            Get
                Return ResourceManager.GetString("_ifs", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString168() As String
            Get
                Return ResourceManager.GetString("_ift", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString169() As String
            Get
                Return ResourceManager.GetString("_zlwB8PNR8qIAX0QJjgnmvv6nHeZkxVRbld2LrfGho6XOPan9t0hrqgrDB0kCdzTsHA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString170() As String
            Get
                Return ResourceManager.GetString("_ifu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString171() As String
            Get
                Return ResourceManager.GetString("_ifv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString172() As String
            Get
                Return ResourceManager.GetString("_svMvtge_FUHWma89St_tAleA6ZS2hDO0LmJRwI2DHF_w6a50LwcgMYEVU3e_CeeKow", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString173() As String
            Get
                Return ResourceManager.GetString("_ifw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString174() As String
            Get
                Return ResourceManager.GetString("_ifx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString175() As String
            Get
                Return ResourceManager.GetString("_ify", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString176() As String
            Get
                Return ResourceManager.GetString("_ifz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString177() As String
            Get
                Return ResourceManager.GetString("_iga", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString178() As String
            Get
                Return ResourceManager.GetString("_igb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString179() As String
            Get
                Return ResourceManager.GetString("_igc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString180() As String
            Get
                Return ResourceManager.GetString("_nj7ruQ8yw7Ghsw7cFsQ2gHzucwDgccSoa57VEFqos9VvXT3T3VpVx_0V4h_hYab2Jw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString181() As String
            Get
                Return ResourceManager.GetString("_igd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString182() As String
            Get
                Return ResourceManager.GetString("_pumDP7cxjjdTUEzgDRoTpj7RGldaB_ck3zGvs83VxD1ADxmS6GnGL6XflEuVXXQh3w", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString183() As String
            Get
                Return ResourceManager.GetString("_ige", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString184() As String
            Get
                Return ResourceManager.GetString("_cn07GFPI1oDHT3anV5zoDZczqNxamOlEtsD4VRpGZNPrvxq6kXBtlG6Yiyq1h8Odaw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString185() As String
            Get
                Return ResourceManager.GetString("_jyvdFHfPqlfRjgjZ3BgWLRBFBo1LU_JBldW8ZhHohy_LPkiR4sa092DesL7ni4OY4Q", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString186() As String
            Get
                Return ResourceManager.GetString("_igf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString187() As String
            Get
                Return ResourceManager.GetString("_ESbw8Ce9O7bM7BhgJwdHDGHFslSHFAfQ3yX4WpEm6D0zs2FzIS9s4bp8emYMQ37XFA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString188() As String
            Get
                Return ResourceManager.GetString("_igg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString189() As String
            Get
                Return ResourceManager.GetString("_igh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString190() As String
            Get
                Return ResourceManager.GetString("_hquQ3t8hiA_9l25hmUKUmXBWcdfeKYFbcetl5M7llVhRyZ44fbiaD9d_vfi0MZUEFg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString191() As String
            Get
                Return ResourceManager.GetString("_o21pBVRZhxTjTM7QOZf1otng9h30LR_oLRkqQPUQkMjF", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString192() As String
            Get
                Return ResourceManager.GetString("_igi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString193() As String
            Get
                Return ResourceManager.GetString("_YBgWTt3Inj8pJ1xWCsGSJAzVbayCL7NAH7SNlQjkPd7DmuwLqVNi24AmItDih3BTSg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString194() As String
            Get
                Return ResourceManager.GetString("_Y_q3e3jCn4sBIXWon3Dj_a8w09yjU1j8XLcNez4RC2xH", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString195() As String
            Get
                Return ResourceManager.GetString("_igj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString196() As String
            Get
                Return ResourceManager.GetString("_Z3SlIKtkn9AAloavVouCbDAaWcbZk05OD6f2uT1fvHHezix0lR6a60F5XhwtnYP9BA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString197() As String
            Get
                Return ResourceManager.GetString("_igk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString198() As String
            Get
                Return ResourceManager.GetString("_igl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString199() As String
            Get
                Return ResourceManager.GetString("_igm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString200() As String
            Get
                Return ResourceManager.GetString("_ign", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString201() As String
            Get
                Return ResourceManager.GetString("_igo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString202() As String
            Get
                Return ResourceManager.GetString("_igp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString203() As String
            Get
                Return ResourceManager.GetString("_OxKcKOr3q1XTwjijzeItrtSIwhPol7pcSWQ9gX2Rt7zN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString204() As String
            Get
                Return ResourceManager.GetString("_igq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString205() As String
            Get
                Return ResourceManager.GetString("_igr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString206() As String
            Get
                Return ResourceManager.GetString("_igs", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString207() As String
            Get
                Return ResourceManager.GetString("_igt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString208() As String
            Get
                Return ResourceManager.GetString("_pumDP7cxjjdTUEzgDRoTpj4EkL4W6_iopCccwljifDV16T1qpOtul0d68zFXHaCdDg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString209() As String
            Get
                Return ResourceManager.GetString("_Y_q3e3jCn4sBIXWon3Dj_a9VcI9f_HelSSS0TDyEM6VHbBRU0HerSnsFL0MraekqLA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString210() As String
            Get
                Return ResourceManager.GetString("_igu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString211() As String
            Get
                Return ResourceManager.GetString("_igv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString212() As String
            Get
                Return ResourceManager.GetString("_igw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString213() As String
            Get
                Return ResourceManager.GetString("_igx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString214() As String
            Get
                Return ResourceManager.GetString("_igy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString215() As String
            Get
                Return ResourceManager.GetString("_igz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString216() As String
            Get
                Return ResourceManager.GetString("_i6Mvax3l8C4Y_GoMib1anxNjYORrgAvYBcEtYvQN5TFLtEaYWeZrnplO0TZDkPFp8g", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString217() As String
            Get
                Return ResourceManager.GetString("_iha", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString218() As String
            Get
                Return ResourceManager.GetString("_PP3Gf4_ToiblbJbm9utok_JyF2EbOatq9piMGbD9sNdt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString219() As String
            Get
                Return ResourceManager.GetString("_ihb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString220() As String
            Get
                Return ResourceManager.GetString("_ihc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString221() As String
            Get
                Return ResourceManager.GetString("_ihd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString222() As String
            Get
                Return ResourceManager.GetString("_ihe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString223() As String
            Get
                Return ResourceManager.GetString("_ihf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString224() As String
            Get
                Return ResourceManager.GetString("_ihg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString225() As String
            Get
                Return ResourceManager.GetString("_ihh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString226() As String
            Get
                Return ResourceManager.GetString("_sZ8qeZHLQVVumaa9N3fMcUdHSQEw17hoeiLXxSOmk16h", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString227() As String
            Get
                Return ResourceManager.GetString("_ihi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString228() As String
            Get
                Return ResourceManager.GetString("_ihj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString229() As String
            Get
                Return ResourceManager.GetString("_ihk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString230() As String
            Get
                Return ResourceManager.GetString("_ihl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString231() As String
            Get
                Return ResourceManager.GetString("_ihm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString232() As String
            Get
                Return ResourceManager.GetString("_ihn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString233() As String
            Get
                Return ResourceManager.GetString("_iho", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString234() As String
            Get
                Return ResourceManager.GetString("_ihp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString235() As String
            Get
                Return ResourceManager.GetString("_ihq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString236() As String
            Get
                Return ResourceManager.GetString("_ihr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString237() As String
            Get
                Return ResourceManager.GetString("_ihs", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString238() As String
            Get
                Return ResourceManager.GetString("_iht", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString239() As String
            Get
                Return ResourceManager.GetString("_ihu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString240() As String
            Get
                Return ResourceManager.GetString("_cSO3ibIDs5LGFQhPQ4xAz5IWntRWwYQdUvw6d8u2h3mqdGxar_k9K8qBmyWOELU8Lg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString241() As String
            Get
                Return ResourceManager.GetString("_ihv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString242() As String
            Get
                Return ResourceManager.GetString("_Br6nOXEVNwgu_PlM7X4B_DBzpyNmRLqXXzQgeJ3TrkJlwzDVp6nup7diM2RrMD4uhQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString243() As String
            Get
                Return ResourceManager.GetString("_ihw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString244() As String
            Get
                Return ResourceManager.GetString("_ihx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString245() As String
            Get
                Return ResourceManager.GetString("_ihy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString246() As String
            Get
                Return ResourceManager.GetString("_MVZunXHLspsoPm6QBxMxFNSj5UEYszo6eLirKYYdWmMP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString247() As String
            Get
                Return ResourceManager.GetString("_ihz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString248() As String
            Get
                Return ResourceManager.GetString("_Wf0AYsvib1A5y_m1VZ21XYY66rDNiNjFjnPXWsEnzN5g", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString249() As String
            Get
                Return ResourceManager.GetString("_MVZunXHLspsoPm6QBxMxFNTS77wXv9rzRTX02gdiuRnC", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString250() As String
            Get
                Return ResourceManager.GetString("_iia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString251() As String
            Get
                Return ResourceManager.GetString("_tH5mrK24nknT26uLmRG3NhZdMruIYaiyyNmP2EssbReN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString252() As String
            Get
                Return ResourceManager.GetString("_iib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString253() As String
            Get
                Return ResourceManager.GetString("_s5ZQEhrsB40bRxxAHHc9p6jUruSAFIQyuZNTsVWOFnxJHubNZ4IKCm65lIWCJ03YVg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString254() As String
            Get
                Return ResourceManager.GetString("_jdCRD_HMCv_lA518QoEiIT8f1gipjJ9de0BqbH7IUxWeUpfqngGKrjexjHzjw6bkQA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString255() As String
            Get
                Return ResourceManager.GetString("_iic", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString256() As String
            Get
                Return ResourceManager.GetString("_iid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString257() As String
            Get
                Return ResourceManager.GetString("_iie", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString258() As String
            Get
                Return ResourceManager.GetString("_NAqQ3YMdfNvVazoKKdt5LxWueJFmuh4HM6njgPymVjpE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString259() As String
            Get
                Return ResourceManager.GetString("_f3iyR3ua2peVTGGfhF65HIPzHz0zHxJLQYqeZxRhMLNK", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString260() As String
            Get
                Return ResourceManager.GetString("_iif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString261() As String
            Get
                Return ResourceManager.GetString("_iig", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString262() As String
            Get
                Return ResourceManager.GetString("_PP3Gf4_ToiblbJbm9utok_IZzqX8bSVthNI0DfHajX2oPn8EYCbXbeC8dmZiXt3rkQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString263() As String
            Get
                Return ResourceManager.GetString("_Q5adEl8oNt__4v9T68qfS1va138N6oeU7phJZUqEuDqLKJZwSCcTb_YUBDKo5NqypQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString264() As String
            Get
                Return ResourceManager.GetString("_iih", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString265() As String
            Get
                Return ResourceManager.GetString("_iii", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString266() As String
            Get
                Return ResourceManager.GetString("_rvGhQq5e9mOOvmTKWpsrqVW4nEq3q6jn1MVJPUMRKxtiSQWkYt7Tc4pMXPFEd5OA4A", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString267() As String
            Get
                Return ResourceManager.GetString("_vVfu2XpjPqZQ9_7WqSVUqo4RDurU74ZnIjStwv9GTZAozPHcH2t3gCsNhpQNbz3dMA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString268() As String
            Get
                Return ResourceManager.GetString("_iij", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString269() As String
            Get
                Return ResourceManager.GetString("_iik", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString270() As String
            Get
                Return ResourceManager.GetString("_NP2SW0MJ9DmC_Yk5NbZakM9wRYs7q_pUruEh9TtgRiAVu5mDuz6JoXFpD1648VFc8Q", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString271() As String
            Get
                Return ResourceManager.GetString("_iil", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString272() As String
            Get
                Return ResourceManager.GetString("_poJDw4B_67XKZXUThr5x5hJxLHE87eLcguEack90kD7QLUqqrAmTH8yum2FC9oiXCg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString273() As String
            Get
                Return ResourceManager.GetString("_iim", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString274() As String
            Get
                Return ResourceManager.GetString("_iin", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString275() As String
            Get
                Return ResourceManager.GetString("_iio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString276() As String
            Get
                Return ResourceManager.GetString("_iip", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString277() As String
            Get
                Return ResourceManager.GetString("_iiq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString278() As String
            Get
                Return ResourceManager.GetString("_iir", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString279() As String
            Get
                Return ResourceManager.GetString("_iis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString280() As String
            Get
                Return ResourceManager.GetString("_iit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString281() As String
            Get
                Return ResourceManager.GetString("_Mlvffeu6htxp4iQolyblw0UEsBqZbeFYI9Kgd8CxBGQpkUPHdZCI9gwqGl0E2_PdFw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString282() As String
            Get
                Return ResourceManager.GetString("_iiu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString283() As String
            Get
                Return ResourceManager.GetString("_Cd8P6gfXG3NYvmYzFYBgH4FpxM5D1fM9r2Mybi_TDJHBKhxcWCuN4lHNzJzlZ2vSM7K6zzM9ij8Uxr67q95hMho", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString284() As String
            Get
                Return ResourceManager.GetString("_XQOquEsWC4tW_z95o9vuSiPN2RZkC6MacBwgPJ9UrpM3vLSpap9qb2GYeJaJ1cs2IA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString285() As String
            Get
                Return ResourceManager.GetString("_iiv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString286() As String
            Get
                Return ResourceManager.GetString("_iiw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString287() As String
            Get
                Return ResourceManager.GetString("_iix", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString288() As String
            Get
                Return ResourceManager.GetString("_iiy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString289() As String
            Get
                Return ResourceManager.GetString("_zXd4JvW7gYRxx1LSgD8sKqdV2AQr5UKtkbosDO0d1ExjEJUNweQb2tEfQhUM5hJlrQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString290() As String
            Get
                Return ResourceManager.GetString("_iiz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString291() As String
            Get
                Return ResourceManager.GetString("_isWyaKxDne5XzUWcVd0nITKfrlKtry7b5fkSYERyqiWVrIxiSvznzeWe1W7gCOdSxA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString292() As String
            Get
                Return ResourceManager.GetString("_ija", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString293() As String
            Get
                Return ResourceManager.GetString("_sOjnaUrn6Ltd9WIGbj3d0nPowtutcJthUsweaBdmIRU0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString294() As String
            Get
                Return ResourceManager.GetString("_S3yOajT4PMuvIyiYuLJ1kHGMAOcSrX_QQomg6XRWbFIOo_LFNQcSKORsnLqtgmOI76NR2P233haCM2Y7XUStcHE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString295() As String
            Get
                Return ResourceManager.GetString("_ijb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString296() As String
            Get
                Return ResourceManager.GetString("_ijc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString297() As String
            Get
                Return ResourceManager.GetString("_qOuvzTeborIN_4rmmzi63TslcZ2Hrdo4nFuwg56EiMdyq4V6i762b2QZIf1N30BKYE_vazdSUnH4Cg_M4l0EIBw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString298() As String
            Get
                Return ResourceManager.GetString("_ijd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString299() As String
            Get
                Return ResourceManager.GetString("_WGPtowiJYSYmsUPAoO1zKV4rly4t7_x5kdLQCDDtm9rX2ZaW2gdcJzGHY0hQovMeGQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString300() As String
            Get
                Return ResourceManager.GetString("_ije", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString301() As String
            Get
                Return ResourceManager.GetString("_ijf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString302() As String
            Get
                Return ResourceManager.GetString("_ijg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString303() As String
            Get
                Return ResourceManager.GetString("_df4jUTaIaAjwDz7cNimIZ7HtrDWX5OT18J1eKyMYn8mrm2ZphxfbIg52iEOLjUYwDA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString304() As String
            Get
                Return ResourceManager.GetString("_aTqfDY6hl_zvpT2NLFpYggXH_xK97Vns4yaI_Z1Ye61HqVGSPqqDGZwxvyxsTq7LbA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString305() As String
            Get
                Return ResourceManager.GetString("_ijh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString306() As String
            Get
                Return ResourceManager.GetString("_BCiE8rIPi6zGJBP3XGuOPCXhlkRZfW2clo98Gryac4i3n6driM2vaAD4Awwq7nXV12m6vykGwBFcG4bqMRRvnQI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString307() As String
            Get
                Return ResourceManager.GetString("_iji", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString308() As String
            Get
                Return ResourceManager.GetString("_ijj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString309() As String
            Get
                Return ResourceManager.GetString("_ijk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString310() As String
            Get
                Return ResourceManager.GetString("_ijl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString311() As String
            Get
                Return ResourceManager.GetString("_ijm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString312() As String
            Get
                Return ResourceManager.GetString("_guRRUxSTf1KzfapuOS3mKZHfCzAmNhELJdDglgaHtyP8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString313() As String
            Get
                Return ResourceManager.GetString("_wmBnAQmoh7BfL52KdJYaxdSOJ9xA_skajf6YjlBvLzjrp8jivANu7aeuTQ7xEpXToA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString314() As String
            Get
                Return ResourceManager.GetString("_ijn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString315() As String
            Get
                Return ResourceManager.GetString("_AqHKdqxMn2wVDXL1HCP5RDeye268lm1zEPf8IcKuPJCu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString316() As String
            Get
                Return ResourceManager.GetString("_ijo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString317() As String
            Get
                Return ResourceManager.GetString("_ijp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString318() As String
            Get
                Return ResourceManager.GetString("_BSJaBSCV0e2Q4Q0hxsQqd4VPbP3X552TcDmhy3EWImqqnnWDpv1k8r7gocsSVrU9hw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString319() As String
            Get
                Return ResourceManager.GetString("_ijq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString320() As String
            Get
                Return ResourceManager.GetString("_THNtMV8CHmqThynlTxhof_3s9GiWxxEJ6ue3SIQ6ZjMfhfkZV1aoBYiehCIUiwvrOA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString321() As String
            Get
                Return ResourceManager.GetString("_ijr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString322() As String
            Get
                Return ResourceManager.GetString("_ijs", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString323() As String
            Get
                Return ResourceManager.GetString("_ijt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString324() As String
            Get
                Return ResourceManager.GetString("_iju", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString325() As String
            Get
                Return ResourceManager.GetString("_ijv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString326() As String
            Get
                Return ResourceManager.GetString("_ijw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString327() As String
            Get
                Return ResourceManager.GetString("_ijx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString328() As String
            Get
                Return ResourceManager.GetString("_ijy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString329() As String
            Get
                Return ResourceManager.GetString("_ijz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString330() As String
            Get
                Return ResourceManager.GetString("_ika", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString331() As String
            Get
                Return ResourceManager.GetString("_ikb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString332() As String
            Get
                Return ResourceManager.GetString("_ikc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString333() As String
            Get
                Return ResourceManager.GetString("_ikd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString334() As String
            Get
                Return ResourceManager.GetString("_ike", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString335() As String
            Get
                Return ResourceManager.GetString("_ikf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString336() As String
            Get
                Return ResourceManager.GetString("_ikg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString337() As String
            Get
                Return ResourceManager.GetString("_RyZS85WLuNKGgNPl6T_jwa7MXDuygVH2lljTMs85Js3TCLeqLGZ0quPRz6SvBHNi4Q", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString338() As String
            Get
                Return ResourceManager.GetString("_Ky6fjiWS6F8CjJUif4dTUrLK76qRcj_6fCc4EMU4Ja6q1Snq_Zr0xVjOT7mca_Cerg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString339() As String
            Get
                Return ResourceManager.GetString("_ikh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString340() As String
            Get
                Return ResourceManager.GetString("_iki", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString341() As String
            Get
                Return ResourceManager.GetString("_aTqfDY6hl_zvpT2NLFpYggXX3d1E5cdYePNNZnCgiCSSAYd8kangMcxbntkfH5AlSw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString342() As String
            Get
                Return ResourceManager.GetString("_ikj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString343() As String
            Get
                Return ResourceManager.GetString("_RFU5YkkLj2lfoAfKBcvAUyMR_2LV3iWvFQOtDsoFMNBb7LfXG4g_V45KOpU15kVc0g", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString344() As String
            Get
                Return ResourceManager.GetString("_gNiII9Lym7DMmYhZBVPamQT_waOD0u8L9wca8EnciuOvNiK0Sl4Hzv_40fa8z9EXbQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString345() As String
            Get
                Return ResourceManager.GetString("_ikk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString346() As String
            Get
                Return ResourceManager.GetString("_h9yzSCsw0uUXUNqSoVzPfpO4kkLW_wD58IWylopg6jahFY27PiRaBKvDPh0ZewjRNQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString347() As String
            Get
                Return ResourceManager.GetString("_ikl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString348() As String
            Get
                Return ResourceManager.GetString("_ikm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString349() As String
            Get
                Return ResourceManager.GetString("_IPCvJ2mu2F0xo0a8pVriq6mwOVMRdRggTuu7Qd7GaCupei0xZ3ZrAGbj5pw3FDgZew", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString350() As String
            Get
                Return ResourceManager.GetString("_ikn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString351() As String
            Get
                Return ResourceManager.GetString("_kHbqoCh4L2xsCBY_OJ23Lc9RMC6T1UMkfhh6LaDvKxP3EyqoY8RJczPYhD77z6k5lg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString352() As String
            Get
                Return ResourceManager.GetString("_iko", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString353() As String
            Get
                Return ResourceManager.GetString("_ikp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString354() As String
            Get
                Return ResourceManager.GetString("_ikq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString355() As String
            Get
                Return ResourceManager.GetString("_ikr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString356() As String
            Get
                Return ResourceManager.GetString("_iks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString357() As String
            Get
                Return ResourceManager.GetString("_ikt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString358() As String
            Get
                Return ResourceManager.GetString("_iku", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString359() As String
            Get
                Return ResourceManager.GetString("_ikv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString360() As String
            Get
                Return ResourceManager.GetString("_ikw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString361() As String
            Get
                Return ResourceManager.GetString("_n7kWZ_QnxhP4XPY4t29iZRjoKo2d6S9qXpziDLE_PJ0HkOsepPKxZZe2azodB_NCyA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString362() As String
            Get
                Return ResourceManager.GetString("_ikx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString363() As String
            Get
                Return ResourceManager.GetString("_iky", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString364() As String
            Get
                Return ResourceManager.GetString("_ikz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString365() As String
            Get
                Return ResourceManager.GetString("_E9bgqXacd8my683a_TQCoUgR3ogPAVHiukM8tZmB_y8UX6y_i5A5DoJvskMmJf8WWQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString366() As String
            Get
                Return ResourceManager.GetString("_ila", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString367() As String
            Get
                Return ResourceManager.GetString("_ilb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString368() As String
            Get
                Return ResourceManager.GetString("_ilc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString369() As String
            Get
                Return ResourceManager.GetString("_sXKGYjcF47TkArKkMBYwsRcx7cMtYO1iCzKtoLbWTVjr_8opfxZPmjRfvFz3NVzbTw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString370() As String
            Get
                Return ResourceManager.GetString("_ild", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString371() As String
            Get
                Return ResourceManager.GetString("_ile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString372() As String
            Get
                Return ResourceManager.GetString("_BCiE8rIPi6zGJBP3XGuOPCXUxMZVlNgutegcRT7rcrTOsugl1mcB3aNFc2R5PFyEVg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString373() As String
            Get
                Return ResourceManager.GetString("_ilf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString374() As String
            Get
                Return ResourceManager.GetString("_RyZS85WLuNKGgNPl6T_jwa6RcXR70d70BxFvcSY9TRO9Qn2p4BiGx7xhQhqliGyrOw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString375() As String
            Get
                Return ResourceManager.GetString("_ilg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString376() As String
            Get
                Return ResourceManager.GetString("_ilh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString377() As String
            Get
                Return ResourceManager.GetString("_tsTzUdXUpeHcrLMOQc5iTcLwWNJS7mQuXBtLkc2WoMo8EVadMA547BXBRsLgN6mVsQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString378() As String
            Get
                Return ResourceManager.GetString("_qlgUzom2OMSNz3Atsb2vw242UaiNiDO3eIGTHF_81DtolLNbB9jdIFqHTRhSrRAajw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString379() As String
            Get
                Return ResourceManager.GetString("_ili", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString380() As String
            Get
                Return ResourceManager.GetString("_QmLK7W2RouSdFwBJ8WNLs7QOwsvhdUdLap5vrIGDf3MlRQlU4Molza13Aa7vEcZvgA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString381() As String
            Get
                Return ResourceManager.GetString("_ilj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString382() As String
            Get
                Return ResourceManager.GetString("_ilk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString383() As String
            Get
                Return ResourceManager.GetString("_ill", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString384() As String
            Get
                Return ResourceManager.GetString("_ilm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString385() As String
            Get
                Return ResourceManager.GetString("_zSnZ2GfZtIPsX4wa_ktcJnI7awJfYKRpcqBhu8JQG5FW", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString386() As String
            Get
                Return ResourceManager.GetString("_x23cAutjKE1Z1FeOd6mQlXVKSw9MGfE6eZg2lMfCO83V", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString387() As String
            Get
                Return ResourceManager.GetString("_SUZSnKLD6Zj4EQq_6i6Jmm3q6pDQqvlRDa8y_6Zq6NR1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString388() As String
            Get
                Return ResourceManager.GetString("_iln", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString389() As String
            Get
                Return ResourceManager.GetString("_afKI8xn2_mffrINsgj_3mcrrOrO70dQyf5rjTy_iwvqO", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString390() As String
            Get
                Return ResourceManager.GetString("_XQJsCuFUMuU_dcKWU81bPA6SOn7JWOBmlzO3SH_Ezp_V", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString391() As String
            Get
                Return ResourceManager.GetString("_ilo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString392() As String
            Get
                Return ResourceManager.GetString("_W3dwwAtYpGmDrCDLKOV5t8nUToBsJbu0asLfSHRwY0z5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString393() As String
            Get
                Return ResourceManager.GetString("_ilp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString394() As String
            Get
                Return ResourceManager.GetString("_ilq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString395() As String
            Get
                Return ResourceManager.GetString("_ilr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString396() As String
            Get
                Return ResourceManager.GetString("_ils", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString397() As String
            Get
                Return ResourceManager.GetString("_nbpUylXqkPAMA3Nan9Snd7QynVuGiXmKEzciCghEPPvm_V0A4zZOssY4S7Z_NeSsgA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString398() As String
            Get
                Return ResourceManager.GetString("_ilt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString399() As String
            Get
                Return ResourceManager.GetString("_ilu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString400() As String
            Get
                Return ResourceManager.GetString("_ilv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString401() As String
            Get
                Return ResourceManager.GetString("_xujqrnSGnfjRD1esOq326H5Sn5auL3Eu3HpgF8EKp_aG", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString402() As String
            Get
                Return ResourceManager.GetString("_ilw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString403() As String
            Get
                Return ResourceManager.GetString("_ilx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString404() As String
            Get
                Return ResourceManager.GetString("_ily", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString405() As String
            Get
                Return ResourceManager.GetString("_ljO08xfKwIYhoagSJGfHxXHk8Dm3GOF0QPHM2EtEO_DK", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString406() As String
            Get
                Return ResourceManager.GetString("_ilz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString407() As String
            Get
                Return ResourceManager.GetString("_ima", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString408() As String
            Get
                Return ResourceManager.GetString("_imb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString409() As String
            Get
                Return ResourceManager.GetString("_OclmagSYWmCSFv2BJ0YvPzNmTxU9tcoDeT7IgdrgcyXS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString410() As String
            Get
                Return ResourceManager.GetString("_imc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString411() As String
            Get
                Return ResourceManager.GetString("_imd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString412() As String
            Get
                Return ResourceManager.GetString("_gKDU6iStnidf3WfdjLydPfPPjMS9qk7xqD6P49OnXfNO", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString413() As String
            Get
                Return ResourceManager.GetString("_ime", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString414() As String
            Get
                Return ResourceManager.GetString("_imf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString415() As String
            Get
                Return ResourceManager.GetString("_k9xC8x2jaSP_4WUkrKmNbAJCrPF8iEj50GBRzgRR6sNN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString416() As String
            Get
                Return ResourceManager.GetString("_ItWJZQHlM45q9B1hfm8S0pyrZGsH1e3nNM9sFIe9xAoV", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString417() As String
            Get
                Return ResourceManager.GetString("_hiWnHHqxyNJXnyKuBoHgiCdP385rOqo_491JXBbY1X43", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString418() As String
            Get
                Return ResourceManager.GetString("_img", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString419() As String
            Get
                Return ResourceManager.GetString("_imh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString420() As String
            Get
                Return ResourceManager.GetString("_imi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString421() As String
            Get
                Return ResourceManager.GetString("_imj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString422() As String
            Get
                Return ResourceManager.GetString("_lDlE5ghWf7Suk4zwmVn4Jgzg1EATDtTx8CWEYY8Yt9w7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString423() As String
            Get
                Return ResourceManager.GetString("_imk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString424() As String
            Get
                Return ResourceManager.GetString("_iml", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString425() As String
            Get
                Return ResourceManager.GetString("_KODJJFnkTTtQgBqpNjqeBJsa0ntqCYrWgzXISJxu0W8y", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString426() As String
            Get
                Return ResourceManager.GetString("_PYK0zjsq47xk8aq5JeZwhJFdk0UgdkiSOrf_gh6NFTVU", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString427() As String
            Get
                Return ResourceManager.GetString("_jz3QPhOyFWpuxfiazUGrrbu2LmTl3oVb3RQOlWLTGqsv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString428() As String
            Get
                Return ResourceManager.GetString("_imm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString429() As String
            Get
                Return ResourceManager.GetString("_imn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString430() As String
            Get
                Return ResourceManager.GetString("_imo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString431() As String
            Get
                Return ResourceManager.GetString("_lfLywQWz1vMvDQKyz_nfFoPu0crJLdTAmlYPaDdXvdXm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString432() As String
            Get
                Return ResourceManager.GetString("_imp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString433() As String
            Get
                Return ResourceManager.GetString("_imq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString434() As String
            Get
                Return ResourceManager.GetString("_imr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString435() As String
            Get
                Return ResourceManager.GetString("_ims", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString436() As String
            Get
                Return ResourceManager.GetString("_imt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString437() As String
            Get
                Return ResourceManager.GetString("_imu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString438() As String
            Get
                Return ResourceManager.GetString("_imv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString439() As String
            Get
                Return ResourceManager.GetString("_imw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString440() As String
            Get
                Return ResourceManager.GetString("_imx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString441() As String
            Get
                Return ResourceManager.GetString("_BgYGDmBtSFOamE2jSefb665fiNJR3M6tLhRs9LkXEW8w", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString442() As String
            Get
                Return ResourceManager.GetString("_imy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString443() As String
            Get
                Return ResourceManager.GetString("_imz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString444() As String
            Get
                Return ResourceManager.GetString("_HnhXSvpmlK3sgbzWbySQtcBe2pnwSok2jTRNOiKIBHDM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString445() As String
            Get
                Return ResourceManager.GetString("_JGEAEuLBmgT1uAqADFfMGvMQFCO6rxDCnfYOQ4v24xUJ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString446() As String
            Get
                Return ResourceManager.GetString("_ina", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString447() As String
            Get
                Return ResourceManager.GetString("_pE5SJVA_LKoEtzTwwx01lanlvG7FpnS3nS02F_g0Lb0Z", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString448() As String
            Get
                Return ResourceManager.GetString("_inb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString449() As String
            Get
                Return ResourceManager.GetString("_fj7UTp27vfA2LhNZwp3Nb4ipsfBljJtJmg485T6YVxnJ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString450() As String
            Get
                Return ResourceManager.GetString("_inc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString451() As String
            Get
                Return ResourceManager.GetString("_u17BrzI_fjnDtJk6cLQrX3zrSrXtGk2cXC3xkKzQ657s", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString452() As String
            Get
                Return ResourceManager.GetString("_tAvcqxQP95X0U9JaguhQQ2cOcFeZ8BYgjle0sPStFPCq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString453() As String
            Get
                Return ResourceManager.GetString("_ind", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString454() As String
            Get
                Return ResourceManager.GetString("_odkvsx0eXbFBBkboxqkCgISbun1tvtcz_XzYmq6CMXzC", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString455() As String
            Get
                Return ResourceManager.GetString("_ine", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString456() As String
            Get
                Return ResourceManager.GetString("_rIY408CyUDGoHxrpKEyS25jzDn50TcbnhqpVm9lOoCbr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString457() As String
            Get
                Return ResourceManager.GetString("_KshKEOgGedbrGFcRB8OwVQTWNaND3FbcrZT5AH7BiMX7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString458() As String
            Get
                Return ResourceManager.GetString("_inf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString459() As String
            Get
                Return ResourceManager.GetString("_iZS7t2YrgnbnOMhQHT1wu5yQCvDmFbwJyIfXvUCN8bj3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString460() As String
            Get
                Return ResourceManager.GetString("_ing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString461() As String
            Get
                Return ResourceManager.GetString("_inh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString462() As String
            Get
                Return ResourceManager.GetString("_ini", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString463() As String
            Get
                Return ResourceManager.GetString("_LaM0MvxChI0l0AHciyi7ITMQrJgUXJtGpxh1gYFvCq8Y", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString464() As String
            Get
                Return ResourceManager.GetString("_inj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString465() As String
            Get
                Return ResourceManager.GetString("_ink", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString466() As String
            Get
                Return ResourceManager.GetString("_inl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString467() As String
            Get
                Return ResourceManager.GetString("_kT7SaxOGbasmNIZNbjVYvDPEBe1bXTJ6HnEVV7rwDkI0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString468() As String
            Get
                Return ResourceManager.GetString("_inm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString469() As String
            Get
                Return ResourceManager.GetString("_inn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString470() As String
            Get
                Return ResourceManager.GetString("_a6rAJvLsavgPr7M5VxHn6rJ8TQrQCGz8ponq1kbLXNBb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString471() As String
            Get
                Return ResourceManager.GetString("_HlgYTiCVpYVfH7bHZYNPM6pQRwRFXPyuJSJp9olQhSlv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString472() As String
            Get
                Return ResourceManager.GetString("_ino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString473() As String
            Get
                Return ResourceManager.GetString("_inp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString474() As String
            Get
                Return ResourceManager.GetString("_inq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString475() As String
            Get
                Return ResourceManager.GetString("_inr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString476() As String
            Get
                Return ResourceManager.GetString("_ins", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString477() As String
            Get
                Return ResourceManager.GetString("_inu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString478() As String
            Get
                Return ResourceManager.GetString("_UhfgCgNELU2I7krYo68SbNK6zHSrlogB4BJvkHTTZ2fq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString479() As String
            Get
                Return ResourceManager.GetString("_inv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString480() As String
            Get
                Return ResourceManager.GetString("_inw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString481() As String
            Get
                Return ResourceManager.GetString("_inx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString482() As String
            Get
                Return ResourceManager.GetString("_mPbKLAZucZA5XtCH6zs__6EynSUivb9EDy5kxhBW29hXd82p7j8eT98xABDhcjXhDA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString483() As String
            Get
                Return ResourceManager.GetString("_iny", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString484() As String
            Get
                Return ResourceManager.GetString("_inz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString485() As String
            Get
                Return ResourceManager.GetString("_ioa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString486() As String
            Get
                Return ResourceManager.GetString("_sxkLnAAOUkARZkfc4YrqQNMLqJRcYnKA9r3Yeaiw3Kkk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString487() As String
            Get
                Return ResourceManager.GetString("_iob", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString488() As String
            Get
                Return ResourceManager.GetString("_ioc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString489() As String
            Get
                Return ResourceManager.GetString("_iod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString490() As String
            Get
                Return ResourceManager.GetString("_ioe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString491() As String
            Get
                Return ResourceManager.GetString("_D4p9v2sPSdN7fAt3UOpxwe9F6mcy39kiaM0iAxLekfkuDEyYzmj7vMNlAZRZLJpjHg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString492() As String
            Get
                Return ResourceManager.GetString("_iof", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString493() As String
            Get
                Return ResourceManager.GetString("_QxmQrahyRlgR11s1bVDBluomBWpnJ1YmUO66TgkrK_bS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString494() As String
            Get
                Return ResourceManager.GetString("_iog", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString495() As String
            Get
                Return ResourceManager.GetString("_W6KTJsBCliTTz1ugIOC1639O4yazRCUroDg6oFDGrFGBrJzaYBxtjTINzewlsHsBkQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString496() As String
            Get
                Return ResourceManager.GetString("_BTm6gK7QPog_AKDTqTONG00A6BNBLx5iG5lyIBeU0tKtKNHmzXpDTYKusX8ycjNe4w", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString497() As String
            Get
                Return ResourceManager.GetString("_fZRvOGWzrbYi6XTjAkHJODwdBVbDiLW9letBLb5mghea2zjSvg2rWN3GLhRR8fwBCA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString498() As String
            Get
                Return ResourceManager.GetString("_cYkR_k0KmvXRnPCC2kjI7er2DRau6NcdLDALhATI_D7LLWUzHlv3DZBuetRj_rcC7A", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString499() As String
            Get
                Return ResourceManager.GetString("_ioh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString500() As String
            Get
                Return ResourceManager.GetString("_ioi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString501() As String
            Get
                Return ResourceManager.GetString("_QxmQrahyRlgR11s1bVDBluqzdfalpWJ5AYn43VDBmM7mwCeMdvJTtXNWJPsPwfVICA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString502() As String
            Get
                Return ResourceManager.GetString("_ZoCDuuilKCzoK_eRqBUCDY1h1Mf4aSyIlZsdCJC8LLZm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString503() As String
            Get
                Return ResourceManager.GetString("_ioj", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString504() As String
            Get
                Return ResourceManager.GetString("_sd73xcggfLlz9S6SUzsyLUVdc40UoAIdR6nUnqlKKE9c", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString505() As String
            Get
                Return ResourceManager.GetString("_gG8BiXZlfEjQcHvTVRXFSnZoBYbDfHWuvyMwajTrBZSLpQqalhyaAomLOLVbYKQQ5w", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString506() As String
            Get
                Return ResourceManager.GetString("_iok", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString507() As String
            Get
                Return ResourceManager.GetString("_iol", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString508() As String
            Get
                Return ResourceManager.GetString("_uUnZZg4jTptKAgOrGbKk3Pq0X3ktu4Vkv3ylOILsXdfi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString509() As String
            Get
                Return ResourceManager.GetString("_at3mMHN_tzolOfHTlvNKRDrWB2toi7gfqqfenBvGWx0T", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString510() As String
            Get
                Return ResourceManager.GetString("_iom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString511() As String
            Get
                Return ResourceManager.GetString("_FYZgoFYDjFvTJ6mL06PducMcJeyM0Nl4VEhtsqcYLUJV8xufHB9abpfShG5uAqGmVQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString512() As String
            Get
                Return ResourceManager.GetString("_ion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString513() As String
            Get
                Return ResourceManager.GetString("_ioo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString514() As String
            Get
                Return ResourceManager.GetString("_Lh6ZMlyYk4FlKko83DUYC1flaEXNfyEAtDUj73JQ3oZK", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString515() As String
            Get
                Return ResourceManager.GetString("_JPagxYjg5O_ngROEw5xyNsMHtwnC5oSiwfT6dUSutZ5h", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString516() As String
            Get
                Return ResourceManager.GetString("_iop", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString517() As String
            Get
                Return ResourceManager.GetString("_ioq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString518() As String
            Get
                Return ResourceManager.GetString("_ior", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString519() As String
            Get
                Return ResourceManager.GetString("_ios", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString520() As String
            Get
                Return ResourceManager.GetString("_iot", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString521() As String
            Get
                Return ResourceManager.GetString("_iou", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString522() As String
            Get
                Return ResourceManager.GetString("_iov", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString523() As String
            Get
                Return ResourceManager.GetString("_wkHOltmhPoD_nRRQWKhR4xIW0oJoAfLkISXITAhjiPzD", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString524() As String
            Get
                Return ResourceManager.GetString("_iow", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString525() As String
            Get
                Return ResourceManager.GetString("_gobgfPmuXrNJyesaMa5bHAshDYvdmLi1epQ6sesh6BJf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString526() As String
            Get
                Return ResourceManager.GetString("_iox", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString527() As String
            Get
                Return ResourceManager.GetString("_wkHOltmhPoD_nRRQWKhR4xL2Ck_BfuyodAxTlpcnaRtg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString528() As String
            Get
                Return ResourceManager.GetString("_ioy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString529() As String
            Get
                Return ResourceManager.GetString("_ioz", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString530() As String
            Get
                Return ResourceManager.GetString("_tnuk7tjHYmL155ycgwMVUf9qIHKjlb42EbMjBdjXExx7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString531() As String
            Get
                Return ResourceManager.GetString("_wzwntlN0363yE0vNneqZtPAF6QYB4Dhd79PPKn6Qoi6O", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString532() As String
            Get
                Return ResourceManager.GetString("_NOwrSr6G1BEcTQYyRiOkT8ghsMhO_6sGgh_iMop_d4XQ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString533() As String
            Get
                Return ResourceManager.GetString("_ipa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString534() As String
            Get
                Return ResourceManager.GetString("_ipb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString535() As String
            Get
                Return ResourceManager.GetString("_iXGYSw68J0Kg38h7_Fimz7bvAsJpYYncAPP_669M7tHx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString536() As String
            Get
                Return ResourceManager.GetString("_TR3v9ZInyRNxP9ivFbLdLTegKkLhBDbDH6_kMPoaG67b", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocalizedString537() As String
            Get
                Return ResourceManager.GetString("_ipc", resourceCulture)
            End Get
        End Property
    End Class
