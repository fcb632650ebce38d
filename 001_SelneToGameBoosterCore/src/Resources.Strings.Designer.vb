Option Strict On
Option Explicit On

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Partial Friend Class Resources
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(Resources.resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("bd", GetType(Resources).Assembly)
                Resources.resourceMan = temp
            End If
            Return Resources.resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return Resources.resourceCulture
        End Get
        Set
            Resources.resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property Text001() As String
        Get
            Return Resources.ResourceManager.GetString("gYFXy1KPnGp7U9dKIAh6Gc_FxIIp9LK4PJe70NO2N0jX", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text002() As String
        Get
            Return Resources.ResourceManager.GetString("YoC0_px6M9PbdtCNxz5hGsgNlGbPttXBX6d8MqVelVLE", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text003() As String
        Get
            Return Resources.ResourceManager.GetString("HFebvu74yZTxyLmNUTjF6UphrpzOdRE1QrzXCQtl4xiP", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text004() As String
        Get
            Return Resources.ResourceManager.GetString("Tba_t8PbQhLEMKgzx_5DyKZNn2z7_BV1sIUNTiql3L8Y", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text005() As String
        Get
            Return Resources.ResourceManager.GetString("Ce3ETbHv5nT5j8szTtveIjU29q48glEpK7C6bNLBFMTGDcDmNsz587NXp1O05LBL", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text006() As String
        Get
            Return Resources.ResourceManager.GetString("qJsM9bPt1adibuXDSZgu4YhAqcYHhkCiybsORpLYIk90", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text007() As String
        Get
            Return Resources.ResourceManager.GetString("SroZfp05RzjhSqXsl9_mVz_p3LJogpSw7UOIBnmiJAj5", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text008() As String
        Get
            Return Resources.ResourceManager.GetString("PfGkS7AfjcjgJUzw6l6zR6wskTJON2PhLYoUMWZTs77Z", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text009() As String
        Get
            Return Resources.ResourceManager.GetString("g0qx0VlqDMSsUXU7SobnFIaIOoOpfFk98J5Im_6kfZ8_", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text010() As String
        Get
            Return Resources.ResourceManager.GetString("zqhuiafqTuN30NcS74595iTkb_ljE42dYLFOstBP9ErG", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text011() As String
        Get
            Return Resources.ResourceManager.GetString("IapL7VMXkErcdKJoLvHiHHF7IrCnqaR8cpWBLcX34haw", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text012() As String
        Get
            Return Resources.ResourceManager.GetString("SaW6x8Wc9d8OVYOXN3egKsvjmYOxmIE1JYX_HCzJ2dzr", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text013() As String
        Get
            Return Resources.ResourceManager.GetString("BewxIPCa8Ijc3pqWUj7IH_SkTBePALwPOBE0AAlVGCJB", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text014() As String
        Get
            Return Resources.ResourceManager.GetString("Xe61Fz6GqgVn7X67T_nqnKP_s1aX4rFVGw17CnP5277V", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text015() As String
        Get
            Return Resources.ResourceManager.GetString("ATAZhBQA_Et9QyBMLx0jf_RMNdSYs9zHRor2pT9ZqBg8", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text016() As String
        Get
            Return Resources.ResourceManager.GetString("JKUEuywLfaDz_6he8LI9VELwkR0o4eYv6Vbeao5P2TSQ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text017() As String
        Get
            Return Resources.ResourceManager.GetString("KzK11OJgsLDgexbY9c6pXp5JCFVu10ctwq1gn0B4CWFH", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text018() As String
        Get
            Return Resources.ResourceManager.GetString("qq9LaJXML_enInJnrHZ0eQBBRMLqu2Dci2FQAxyM6wUR", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text019() As String
        Get
            Return Resources.ResourceManager.GetString("v6bEFtdSvJ_bg1y5y33FwcWieM4yKViO14ygNHwerr5B", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text020() As String
        Get
            Return Resources.ResourceManager.GetString("Iw6W3k_UYL48k1Oi_Pw7KeRqMT7FMMv7CBq6qTuDwmr6", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text021() As String
        Get
            Return Resources.ResourceManager.GetString("Y7ZZwrXew7ajoGqbJvolXgAI6BgOywz_tlNsHsL6rAdk", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text022() As String
        Get
            Return Resources.ResourceManager.GetString("O6rH7r4EtkeR8HVSnh7b7Z1UoLr7BhC9lxBz7lo1zlyX", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text023() As String
        Get
            Return Resources.ResourceManager.GetString("ChBJivp1hA6SRNuPiYBSXbN8TwhbUgm6e0Ib9CQ00cyE", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text024() As String
        Get
            Return Resources.ResourceManager.GetString("J88j8t9CXH8a9RmsE_NB0a_o3RlApXkjO_vY_Cnqhil8", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text025() As String
        Get
            Return Resources.ResourceManager.GetString("wIwIW2vtxtTYlO74Juwi9EN_CtT8MWfNFdEi7rwd3VZ0", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text026() As String
        Get
            Return Resources.ResourceManager.GetString("A68JYaK6lbsbQ0U4Qq6Jk7lMS0mLQ7YZ0aBvr4u73FXs", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text027() As String
        Get
            Return Resources.ResourceManager.GetString("PhOc822_XyOOW7zKdZyVEaSjzAY8LaVLNOvw8DLsvq85", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text028() As String
        Get
            Return Resources.ResourceManager.GetString("GLQucSs7FbbC5nQkin_KWrF_cPfg7GwLhcPVkzos6_Uc", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text029() As String
        Get
            Return Resources.ResourceManager.GetString("DR79YWkeAl9ZcLagyYm5SfQKleLC62cIIJIb1RCb5kmb", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text030() As String
        Get
            Return Resources.ResourceManager.GetString("YLREK51eMNnrRMwDwVlkoK_8aarAKJuh0lrTfzyLDJsg", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text031() As String
        Get
            Return Resources.ResourceManager.GetString("qJbgbJNx5S8yjzxw6rLdJlA3b9HkOluYQ2qIXOXQPtfZ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text032() As String
        Get
            Return Resources.ResourceManager.GetString("c58npEfeo5vwJuFcngTGMIRJRObh2gwSc53Ldt5PkfTB", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text033() As String
        Get
            Return Resources.ResourceManager.GetString("Vi0xtOQ0jPl2aHA3HaDXwXtUwOME5TzzOB6WXxoe2Q3G", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text034() As String
        Get
            Return Resources.ResourceManager.GetString("yMRxaCOfv3v2syifH3hD2jGDUN6NotMVRlTyt1Xt1bts", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text035() As String
        Get
            Return Resources.ResourceManager.GetString("approved_g97ikWhcS1sJq4_G9C2ALIpFHULAJj8GUWcbgthxxOuP", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text036() As String
        Get
            Return Resources.ResourceManager.GetString("J5RJEPaSUEsVAcDzUFgBcwQftAy3YojTFae7z6QZVS7d", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text037() As String
        Get
            Return Resources.ResourceManager.GetString("Isj9pg4BbWwAGUWz6A07fYjoL71_JMdA4c_PStptqN2t", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text038() As String
        Get
            Return Resources.ResourceManager.GetString("WDCphE8r_9mqp0TrT9FwfIE_mfxJgxOpMQ8h5lkaa7CZ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text039() As String
        Get
            Return Resources.ResourceManager.GetString("JqpItJpdBKPprbRWefxgJ8WDLQDP9abEjQ8zLm5ehU0H", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text040() As String
        Get
            Return Resources.ResourceManager.GetString("hCPZp6cvme7ooFP_X3h_gIihLPynWQ_UqD9KBRsNnrxk", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text041() As String
        Get
            Return Resources.ResourceManager.GetString("cZRx8RqGC_UAX0hrVwapZ3Ncf82_Bx8oPShzoWX4YcIU", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text042() As String
        Get
            Return Resources.ResourceManager.GetString("gn2Jr_CwPibHUbEHRTNY414v6zFOdgFpfCQJ7BRAaYEA", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text043() As String
        Get
            Return Resources.ResourceManager.GetString("pwDe0LgStmJ1HaZDWEkaB_s0HuvBPO9y0t62Fm7a9x6U", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text044() As String
        Get
            Return Resources.ResourceManager.GetString("h6Fv4FF3Wu9phN6c2r4a9pSj4ClvCk_pP6EZ6kCej708", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text045() As String
        Get
            Return Resources.ResourceManager.GetString("dA_DfOj7AzueJ3Es6s0NkPvyl71pFM96P6tQ_8CfUU7n", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text046() As String
        Get
            Return Resources.ResourceManager.GetString("MxOhfKyDsiT5hLk4a1b_tVNT7SywA94p05N0XgF0dThj", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text047() As String
        Get
            Return Resources.ResourceManager.GetString("cjt", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text048() As String
        Get
            Return Resources.ResourceManager.GetString("8usHm4L_ceTG51bu0qsTPZaaDzIIUu6c1EW97xrV0FTM", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text049() As String
        Get
            Return Resources.ResourceManager.GetString("NbcW_yjkfMMxQNtU7irXd22UybNduW8LGL1qgeN2HPQP", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text050() As String
        Get
            Return Resources.ResourceManager.GetString("Xy2slviFVX4l6YnnM1Q_4HeE_b171_vPqy2nxOCd6vXi", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text051() As String
        Get
            Return Resources.ResourceManager.GetString("_kl5S02GJWFeTscWNY5dgXHtXrLsnNyxKG3a1KKdRDHa", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text052() As String
        Get
            Return Resources.ResourceManager.GetString("MAmPwjw7Knqfa_EKB7ryc_bXdEenZ3ZeS7QHkCtzLdb7", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text053() As String
        Get
            Return Resources.ResourceManager.GetString("QX3C72cNi7jp4Kz9Nhzj1XHNa0ctQPc80hmFRPxAxTTS", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text054() As String
        Get
            Return Resources.ResourceManager.GetString("vprPKCMAzl1SMk1nOfxdUY_8iqauOh7pJPWfkrTaxnDn", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text055() As String
        Get
            Return Resources.ResourceManager.GetString("cDqu74B2TfhWcE4tz_EWO3CUzmEBH4N8CGU_cnOPuoLv", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text056() As String
        Get
            Return Resources.ResourceManager.GetString("cjz", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text057() As String
        Get
            Return Resources.ResourceManager.GetString("X4jFkt3iNXWpzeOC6q8ZP4wpHmu7Gq01susfUtjI8Fkj", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text058() As String
        Get
            Return Resources.ResourceManager.GetString("yGddZfjpeszrKyHoGDZG4ERkxQlJxEmoOlohrLgUjVmT", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text059() As String
        Get
            Return Resources.ResourceManager.GetString("yYbd5Y4NP_0LJ4mIJ6heM4YMHKaLHg0yrph0NznU14H6", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text060() As String
        Get
            Return Resources.ResourceManager.GetString("pKGDTLmJoQb7zC2meX5SnEMgxPyG767MbqfUTS6SJ3cM", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text061() As String
        Get
            Return Resources.ResourceManager.GetString("mJQWfPrsVJzECoMw7guUGeVNtc_IE0FGgVms0U6fVsMV", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text062() As String
        Get
            Return Resources.ResourceManager.GetString("xGH3lPmbJwN66hcj17uUR58xywOVc9bns6_cCaPKeuvy", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text063() As String
        Get
            Return Resources.ResourceManager.GetString("dxSbVFjVOyqphAsK2vkTpYr2sy546QAabPhVDU7K2TTa", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text064() As String
        Get
            Return Resources.ResourceManager.GetString("I1FcJ9K6h774P89qsjOWxSALBv1I6g74Xi37nuSWP9_G", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text065() As String
        Get
            Return Resources.ResourceManager.GetString("ND719_yg84kmCO4WikiFGFk2KKlItwjHpdvu97Qtqqpn", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text066() As String
        Get
            Return Resources.ResourceManager.GetString("fEMcZIji4YJnO0a2aNgiVw8Khf5q6byWY67HnVnuqKT1", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text067() As String
        Get
            Return Resources.ResourceManager.GetString("gaUF1VKlQQr92q4UUbShYCwNAnF6iQ926ev9LKwGtEFZ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text068() As String
        Get
            Return Resources.ResourceManager.GetString("DkyW5YTRK1q1tOQks5x47vUEZkBfxygQUHMMT2_gFqrS", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text069() As String
        Get
            Return Resources.ResourceManager.GetString("YQyTwrIrKIuCn3f8C8q235Ut8Y9t2e6b5MBbjH4qC4VS", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text070() As String
        Get
            Return Resources.ResourceManager.GetString("SzPKLi12O3l2vXH8x3Ts4VWUy5A12g4Vb09fX37WyhpP", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text071() As String
        Get
            Return Resources.ResourceManager.GetString("ApsZ6Tk2uMJY6NXgdF913ml5ZpA7FPp_JUSp_MHl1mGh", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text072() As String
        Get
            Return Resources.ResourceManager.GetString("ckk", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text073() As String
        Get
            Return Resources.ResourceManager.GetString("AI5XPLXYX13xcQR8UZhYgK_xhmaR08D4B7ziGKxkmovb", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text074() As String
        Get
            Return Resources.ResourceManager.GetString("ZLAu_4P7jeXD3W3RVBWHp7wskWX2E64gVknD6IsmcCkm", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text075() As String
        Get
            Return Resources.ResourceManager.GetString("FDzQW_1LTxxJCGk_h7vz_ZQISFPx3zNFy_dNpp3xbFGE", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text076() As String
        Get
            Return Resources.ResourceManager.GetString("Dmek1sKYUT15CaoV44k88g_POZtzDS2Zp0rPY4jOTTJg", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text077() As String
        Get
            Return Resources.ResourceManager.GetString("tNfraBkWgFhrnbPjmJGgfzdQgyUrvdNXe9bMgS1zG6wp", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text078() As String
        Get
            Return Resources.ResourceManager.GetString("aS2_tMZWhKNdk9IVbEkcwbEBgswpiI0an0smJVQN3yUs", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text079() As String
        Get
            Return Resources.ResourceManager.GetString("w3TzRHG8WOC5CEYERXaSJqiIQL9I34YEHBTROS91vNtT", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text080() As String
        Get
            Return Resources.ResourceManager.GetString("FIeeX8R3B6r992QiuFrx174SlcksGShy69K95udHKLhR", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text081() As String
        Get
            Return Resources.ResourceManager.GetString("Wi9SY1oV35XhvcGSx9War312cWoCX2E_k7HWdK_A5Up", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text082() As String
        Get
            Return Resources.ResourceManager.GetString("E0yXrbgBm7guZIscfdqWGxEQo0g4E19zOLXpRTmInn71", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text083() As String
        Get
            Return Resources.ResourceManager.GetString("RNt2wOtUNhbE9bknbABYpOnlzyHRNxMkJqYBmGURTWdT", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text084() As String
        Get
            Return Resources.ResourceManager.GetString("SslvlRUFDadty73d_H22mToCcrHSgGlU0pk_Xgry7E9M", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text085() As String
        Get
            Return Resources.ResourceManager.GetString("Cqo95Iy5LkU8TqwUXJcBaPPydvzo0vbydWFN_9PJLbbz", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text086() As String
        Get
            Return Resources.ResourceManager.GetString("zQuIHVz1fxCMT1tv6h_s61JYHIuoTsqvXcHcm1F6h_r8", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text087() As String
        Get
            Return Resources.ResourceManager.GetString("fEMc9WurTVmOuZruyoiHO_i8XD8zb1WIpjyiAUYs8qao", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text088() As String
        Get
            Return Resources.ResourceManager.GetString("7LF6avuhVjeB_vRHvag8lXMRhTH83jsvyREX13ZRNzyJ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text089() As String
        Get
            Return Resources.ResourceManager.GetString("3_8AkHCnNXPBuL8w_ph4Y7oZFDlsDRYa0U7by_XdRrZB", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text090() As String
        Get
            Return Resources.ResourceManager.GetString("bZteJPHVeflxGMx8vafP_XCg3c5mVquW1j7VQvfjKErs", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text091() As String
        Get
            Return Resources.ResourceManager.GetString("vz52by3Cafd6_2wCGRRQz0D_wtzkX8stLt5Y0tjrqtO1", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text092() As String
        Get
            Return Resources.ResourceManager.GetString("mt9YWf9d2McqV1Rp_E7oMcs4qYwBI19gquRtYULq11Qo", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text093() As String
        Get
            Return Resources.ResourceManager.GetString("_iTp_pM6sNXb8d0H_6gL1_EtpObAqsaEn9kwuerNt2nw", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text094() As String
        Get
            Return Resources.ResourceManager.GetString("_akQISwg3L9oxrORI5Oy4C4Z2hOF9iwe5OE89id6jWV3", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text095() As String
        Get
            Return Resources.ResourceManager.GetString("TYYc6468CVEa5Z_CuH1JNRRSCj02KZw6LYjGpIOTWGpV", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text096() As String
        Get
            Return Resources.ResourceManager.GetString("I7aeZ2cKQGrciUE3VWiAkiY_vYTrkJeAyyHKO7xeGIO_", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text097() As String
        Get
            Return Resources.ResourceManager.GetString("oOzEqApIRGeismtF4toZ3rBaTFUpjz4Ej6mJ75eeUsEi", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text098() As String
        Get
            Return Resources.ResourceManager.GetString("cld", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text099() As String
        Get
            Return Resources.ResourceManager.GetString("cle", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text100() As String
        Get
            Return Resources.ResourceManager.GetString("UTOOeWG6RL71h3dictvXi6_ON_ZU0_KCtIVb9lY9creA", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text101() As String
        Get
            Return Resources.ResourceManager.GetString("F0oNL5DKK5mEaam5gfxiUPQ6g7_Xa18Q7vg2WhYPOuAJ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text102() As String
        Get
            Return Resources.ResourceManager.GetString("DvNaSgHrV_I6QwzHz2DoBGB4Ms_rLcdZCN15kqdi4eL9", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text103() As String
        Get
            Return Resources.ResourceManager.GetString("clg", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text104() As String
        Get
            Return Resources.ResourceManager.GetString("KZ2Vf5M3SzG0seWWdhlwxJV556NykVmZ_Pi0of9eVGGs", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text105() As String
        Get
            Return Resources.ResourceManager.GetString("CbLVIZ_G1DMYTVLPAkiNy0_gY18J37x8Tw4Vxv11Dq5U", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text106() As String
        Get
            Return Resources.ResourceManager.GetString("scnCaKqNDnVNF15d9wcU7u2OhXmfZ_NZFXWvbJE4ktYR", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text107() As String
        Get
            Return Resources.ResourceManager.GetString("1_ODu3x7FFZlOJWSvnm9lPCz6f7ZJhzCSuZ1UD9lZfkZ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text108() As String
        Get
            Return Resources.ResourceManager.GetString("yvlAUpxwoqx5bqqvm0tyS3bA5ettcZxQ0FnW07KvDX4t", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text109() As String
        Get
            Return Resources.ResourceManager.GetString("tjntk3eIeQ_oOj1E5qbj3Ab3VtnL48pW9ZY1J4HMBDas", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text110() As String
        Get
            Return Resources.ResourceManager.GetString("50qZPj2DjPuWaJTLlonBkmtRq7g5ouABoL60XAHVmwD5", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text111() As String
        Get
            Return Resources.ResourceManager.GetString("rLry_W6mdiL3gtkyxhhUKL5oHizsG5J3E5W5Lt_YvF7I", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text112() As String
        Get
            Return Resources.ResourceManager.GetString("cll", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text113() As String
        Get
            Return Resources.ResourceManager.GetString("dYWhsYBoMYbyhlB1Edwo3ltwdgaD0SSfDQwu5rxE8t3J", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text114() As String
        Get
            Return Resources.ResourceManager.GetString("wge7IvS_XzqjTiXniDgd4lXFXqkD5ZY1BeixT6qb5Pc_uW7e1z8JGHUJIu8NbEsKug", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text115() As String
        Get
            Return Resources.ResourceManager.GetString("cln", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text116() As String
        Get
            Return Resources.ResourceManager.GetString("TuQvpNR3dWl21YQibg6RYGF_J6TqagTSW_4Wibg3PjxC", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text117() As String
        Get
            Return Resources.ResourceManager.GetString("v45i4qJnYwYbEIUeANpDtjhqHhEbFRLHh7AhPaFiWrk_", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text118() As String
        Get
            Return Resources.ResourceManager.GetString("Hh0is79_rLkQKlJ1yNO4Vq66DltkDyXmjAK5F42S2yXq", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text119() As String
        Get
            Return Resources.ResourceManager.GetString("rLryrs_Gz7C6fapICc1xtSSbl40QB9XKH5kyv8dej9t", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text120() As String
        Get
            Return Resources.ResourceManager.GetString("9PzuxZye4hbo1eKv1wflM7wBTg9js_H1Mu126m_a4leF", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text121() As String
        Get
            Return Resources.ResourceManager.GetString("7YQKDjuqnX2BI5KgvQygDKJ4UFy_CZU3gPc_ohK0MkQo", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text122() As String
        Get
            Return Resources.ResourceManager.GetString("pNYHMQGUtLg4SMdGxgBMWmLMazo9kPT00LtWAaS8A1Kd", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text123() As String
        Get
            Return Resources.ResourceManager.GetString("iFwNOqpbcxFZmgcXfACAobpORCKDKI4JoqqohfhmGOoH", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text124() As String
        Get
            Return Resources.ResourceManager.GetString("l4sdLFAuRC7sFOgFBdl536QuA18fVO0oVR3rDZDnqZRB", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text125() As String
        Get
            Return Resources.ResourceManager.GetString("r1zt9xqJVGgbInYIRyJYXjaKzafIXb9D6wStmUkn3ikRQt5Ww_LvN8EGnSxiXGlSgg", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text126() As String
        Get
            Return Resources.ResourceManager.GetString("MAgWgn3BLaWBdtr3HT3gHJJsvUfgEFf6T1FObaTAg1wJyOlt9doCuYWKsIvy3kcFkQ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text127() As String
        Get
            Return Resources.ResourceManager.GetString("GSkuZ3XdJngURFIKeZnX0ztrWRztkAQEAD8e5wT097_W", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text128() As String
        Get
            Return Resources.ResourceManager.GetString("HQ_a_b7Bhj_vdn4nf6iA_HhBUK_Joc7IVzQESG8iDnX1_CYXVf87H6J8GDpVIZl01A", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text129() As String
        Get
            Return Resources.ResourceManager.GetString("rLryrMhVdd8pPqQ8c3t0dq75RND56bc_MJXU0ExuPPsP", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text130() As String
        Get
            Return Resources.ResourceManager.GetString("IaR4Ny_i1fwNStkwqaxoW4IRC99K0i7W2Mqr4i6CVTEF", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text131() As String
        Get
            Return Resources.ResourceManager.GetString("htIRe0xnmNPbeOYcqb3v6bckPQHDSNZBm7sZjbkE5ipySGJjIuactE72II0IsFyIBQ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text132() As String
        Get
            Return Resources.ResourceManager.GetString("tG1UumipFPM8I60dg9kzpkuCQ9Re4FedBqmmR1PHXRm1", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text133() As String
        Get
            Return Resources.ResourceManager.GetString("HyYMUguvvRwJW0hCpBZuGTC6BDnMV7fIETGU0s3GJi8WYQ_AFBVwGKtGVu2Iix4r0w", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text134() As String
        Get
            Return Resources.ResourceManager.GetString("OfcAOZcnKnc62BylS5nSlYyMlGTMHWGWSeglWP4B1F77ETczXF4nZia5nDDC8iXiUQ", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text135() As String
        Get
            Return Resources.ResourceManager.GetString("tlW4a0EXZydVPztp6f0qp4CQZBw4KvmFObkh4Pq_VQaW97vnuLCfS3FivEvrQmBrYw", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text136() As String
        Get
            Return Resources.ResourceManager.GetString("tZ9paIY_iPUkggxwdwjkzK5qBOkQs3ywXkpMtPylsc2S", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text137() As String
        Get
            Return Resources.ResourceManager.GetString("X8pzB0sUBHYMU_xPI__hYcgI4D0qFLMX3KTKDefpqWZ6", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text138() As String
        Get
            Return Resources.ResourceManager.GetString("HFSJOhttSEE8rSrlT1c_50XETCeD3o83SLmw07J2fZ0y", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text139() As String
        Get
            Return Resources.ResourceManager.GetString("CqkOVgu4Urt2Yh374wdfb5VmU7EUPty13ntnSyCN7Xz_", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text140() As String
        Get
            Return Resources.ResourceManager.GetString("te87oOjVdfCXxyN2xTpU0kMjpHTXEbbjYUvHzqmw9GT0", Resources.Culture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text141() As String
        Get
            Return Resources.ResourceManager.GetString("Imvt7yO98G4S0sBHWdw4Hp7326RxtK50KdUzTldfuSk8", Resources.Culture)
        End Get
    End Property
End Class
