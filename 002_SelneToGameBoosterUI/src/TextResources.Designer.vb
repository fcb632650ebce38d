Option Strict On
Option Explicit On

Imports System

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Class TextResources
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property Manager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("My.Resources.res", GetType(TextResources).Assembly)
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
    
    Friend Shared ReadOnly Property Text001() As String
        Get
            Return Manager.GetString("4DmIZ3pXRHD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text002() As String
        Get
            Return Manager.GetString("4Ro4jLisJ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text003() As String
        Get
            Return Manager.GetString("6unY18y2E1EQI_M_EM1DVp6rz31NWt1pSqhjtpTClp8V", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text004() As String
        Get
            Return Manager.GetString("77jg8gSWNpd", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text005() As String
        Get
            Return Manager.GetString("A2t7W7dT8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text006() As String
        Get
            Return Manager.GetString("BJrh9Z0DvxP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text007() As String
        Get
            Return Manager.GetString("BTG1SjQeUKl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text008() As String
        Get
            Return Manager.GetString("Dd750dyRJGE7k9C3BY62FswztIb5arUtGYCtJwUsqV_t", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text009() As String
        Get
            Return Manager.GetString("EF9oj6VOHx6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text010() As String
        Get
            Return Manager.GetString("EVmc03VceTvAtH7P0_dLvyeHC88XATtKZthQ1r0TrISAZThpDexmpOjGf4BaLINU", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text011() As String
        Get
            Return Manager.GetString("F2tER_vZ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text012() As String
        Get
            Return Manager.GetString("F7efoguGt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text013() As String
        Get
            Return Manager.GetString("FExyGsu_OElTVygCHbSMVg5Tg6fM0CfH3s3V0q8UWYwXn_YeqPTx3FbXthMpnsrGP3GR4q9NNtqKnEgYE5_x", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text014() As String
        Get
            Return Manager.GetString("Ffn_8vLeB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text015() As String
        Get
            Return Manager.GetString("G9Cp6Tit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text016() As String
        Get
            Return Manager.GetString("HrTM0lVLenoPJfRsr8auFklgRM4n9hRwCMgqXUIYcfwU9aTcFaiPm2QKbbYIGIBIc_1hTNa7KbvulvCApfeSJt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text017() As String
        Get
            Return Manager.GetString("HwduUYulVzDR77J7SWv2AzPqIGy_sgmaRK5NHBWrISfn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text018() As String
        Get
            Return Manager.GetString("Hyp0gP2k", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text019() As String
        Get
            Return Manager.GetString("ikA_ENCwLZCT6VvjYZssqz6kuGJ78bmT19BX_qWnYuSd72YTtCgzNa3r1chv49Cj9hhHA1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text020() As String
        Get
            Return Manager.GetString("ikA_ENCwLZCT6VvjYZssqz6kuIV8kLldlrPQvqJwNCx90OMnliBJ_mFwX4r0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text021() As String
        Get
            Return Manager.GetString("iUVFMSaHRN95FfD_l3JCW6SoTfcK6GzLF6rBXziJRMzsSZpCKvwMiRZyuCjVNrLYyQHh", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text022() As String
        Get
            Return Manager.GetString("J728Do1g7YX9X1uqDCrysBcqRkFbKQNWVrjDYsmXw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text023() As String
        Get
            Return Manager.GetString("Je7n_MQ0Ebes6gWpL9FM3wU1WqoWn_41WUIA20rAo49MQprh", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text024() As String
        Get
            Return Manager.GetString("JwY511HVf54WoohxvKWzik0nxTfP1tYFnNWuPjVaFYcp5Qw0JB_J4c_rFbY5AbBMdc0m7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text025() As String
        Get
            Return Manager.GetString("K5mINjluv", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text026() As String
        Get
            Return Manager.GetString("KAmuxBKURd3Mg+S2LIqSKUIrNuwdnu6i7Y+wHtQJ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text027() As String
        Get
            Return Manager.GetString("L4lSF_vR0K3VA2Dq6GbvmP61RM4_s9gq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text028() As String
        Get
            Return Manager.GetString("L8v9Igg9Zvx3b7p_gYAaQhPLV_EmUodMNLE9ts6yHjqV7ErVwCLY0juUhCTLJuSzGrwp6niumRSV9wDywYqR", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text029() As String
        Get
            Return Manager.GetString("M_6w_IGPR_Z4kSqxs_mHYN_KKH2LVBLcXHSHQ7yzIKl6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text030() As String
        Get
            Return Manager.GetString("MMgU6f7iauo4PiDgqgiuahcGtdEKCtU5zL4Y90zBYUpI", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text031() As String
        Get
            Return Manager.GetString("MNRu9g8mN4GucWJ3Gw6cAu4oI_v6Ztls4lq_elwe1ihpjqn0AyrebxLocJG", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text032() As String
        Get
            Return Manager.GetString("NGF6vkKUpC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text033() As String
        Get
            Return Manager.GetString("NGF6vkKUpT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text034() As String
        Get
            Return Manager.GetString("NGFDmOx0MFdXVbt1F5MHv0RvSGXVm1g6v9OdtaW4DDf7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text035() As String
        Get
            Return Manager.GetString("NGFDmOx0MFdXVbt1F5Mq32m8lFAjH25vNtOdtaW4DDf7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text036() As String
        Get
            Return Manager.GetString("NGFDmOx0MFdXVbt1F5MuNe1FZHvDryOfc4przo2vmN", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text037() As String
        Get
            Return Manager.GetString("NGg9oGuf4GKc8laqXs70foLmNgh4OuXJo9bhv_NRfsGr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text038() As String
        Get
            Return Manager.GetString("NK_KSkFgWd_ImmG080ZlK8Rci4Zi3Qq1W1c76ri0g2qTUesaD1uJbXRhf0CxBznJiMmfgVcD8b2p", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text039() As String
        Get
            Return Manager.GetString("dqk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text040() As String
        Get
            Return Manager.GetString("NMnhJgza9osvLe9KZQU_FD3S2a5RFif98DQ6FhORTOxPKafzlDNhaZ3tjAqn0Oy4tNXJaaw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text041() As String
        Get
            Return Manager.GetString("NYyzdz0Di01FEkBVxuBaEJzy4memAd87wMnL8luv3aBnstnvz", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text042() As String
        Get
            Return Manager.GetString("NaN", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text043() As String
        Get
            Return Manager.GetString("OQPO7GXAMGFz3SySltKE__7fg23TZvqh_kZO88NQDWyp8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text044() As String
        Get
            Return Manager.GetString("Oade6NwD9C", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text045() As String
        Get
            Return Manager.GetString("P_DNinvrWn8uHGc5JUWMnUKlB_AF7j9xds0ovu3MKKCImoXm40Xyqi3ZHIsoXn0C", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text046() As String
        Get
            Return Manager.GetString("PBCmRptAKVW", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text047() As String
        Get
            Return Manager.GetString("dqq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text048() As String
        Get
            Return Manager.GetString("PDILpFnYE9iCaTm6Oluv1wU_yCw4rbvHY4bRQzUxwayyJM8Q3y", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text049() As String
        Get
            Return Manager.GetString("QeT6x5wS0KD+bN9xzV1QzQ==", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text050() As String
        Get
            Return Manager.GetString("QkfmcrSPBQwE9wgS4bc/w/uU", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text051() As String
        Get
            Return Manager.GetString("QnB2xj5LVHs5BtBSAvMfLQ_ckNrPegq3osus6ooppGOWi63WUUO5d4bysUfPAYveGgfd5uDw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text052() As String
        Get
            Return Manager.GetString("RVFyy7nkVGg_KxusZbdEXklFZq0BbfVlssctuspcAxytJTksKVzVbAOc69KFXM_G4k", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text053() As String
        Get
            Return Manager.GetString("RVFyy7nkVGg_KxusZbdEXklFZq0BbfVlssd2uX72urO_sA6ptOuL3XVuk4saoLvgQw_a7K6eOstVRM28uBgp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text054() As String
        Get
            Return Manager.GetString("RVFyy7nkVGg_KxusZbdEXklFZq0LpXMmAD8PC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text055() As String
        Get
            Return Manager.GetString("dqv", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text056() As String
        Get
            Return Manager.GetString("dqw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text057() As String
        Get
            Return Manager.GetString("dqx", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text058() As String
        Get
            Return Manager.GetString("TdfLoYKV5G2rof2WOVsxndaMZahwUyeKVlsXkEDQSA1h", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text059() As String
        Get
            Return Manager.GetString("dqy", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text060() As String
        Get
            Return Manager.GetString("dqz", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text061() As String
        Get
            Return Manager.GetString("dra", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text062() As String
        Get
            Return Manager.GetString("XOh9ZTn8kyB3oyDGSglWPYllF+PwPMc=", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text063() As String
        Get
            Return Manager.GetString("drb", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text064() As String
        Get
            Return Manager.GetString("drc", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text065() As String
        Get
            Return Manager.GetString("drd", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text066() As String
        Get
            Return Manager.GetString("dre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text067() As String
        Get
            Return Manager.GetString("drf", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text068() As String
        Get
            Return Manager.GetString("drg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text069() As String
        Get
            Return Manager.GetString("Npov43q0p2UTxCZImvvLjeys4w9HpoEQFBz7P0bXKq7m", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text070() As String
        Get
            Return Manager.GetString("drh", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text071() As String
        Get
            Return Manager.GetString("dri", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text072() As String
        Get
            Return Manager.GetString("drj", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text073() As String
        Get
            Return Manager.GetString("drk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text074() As String
        Get
            Return Manager.GetString("drl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text075() As String
        Get
            Return Manager.GetString("HFJQvmSEY4jUWTXGHi5OUDAbxU3oHirrRnKmTT3onu26", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text076() As String
        Get
            Return Manager.GetString("bl0AEuhLhKwqe+CxstR74jYwBq7veQY5Eg==", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text077() As String
        Get
            Return Manager.GetString("bwLuIjKaCvsT4MStThsj_2xOnvUsfq575Ix46pAjfp237RK4q4s8Ib5poJJCcn_u7gH7wui5fHJsPGSn7cM=", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text078() As String
        Get
            Return Manager.GetString("bwLuIjKaCvsT4MStThsj_2xOnvUsfq575Ix46pAjfp237RK4q4s8Ib5poJJCcn_w", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text079() As String
        Get
            Return Manager.GetString("JyJqE_vS3j0IoCqvrheNcfysTMMMYw04TCvbrmw_gh5k", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text080() As String
        Get
            Return Manager.GetString("drp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text081() As String
        Get
            Return Manager.GetString("drq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text082() As String
        Get
            Return Manager.GetString("drr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text083() As String
        Get
            Return Manager.GetString("otd7YaClv2aURZQ_4eTMNSP954hzEDHx9suo9gq5GN2KptUbHEJynhcS1D5hyguSdg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text084() As String
        Get
            Return Manager.GetString("c3J2TiF2ATEzC8BbupjYC6LSyinB67ZSj0v759qKR82SKWmV", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text085() As String
        Get
            Return Manager.GetString("drt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text086() As String
        Get
            Return Manager.GetString("dru", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text087() As String
        Get
            Return Manager.GetString("drv", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text088() As String
        Get
            Return Manager.GetString("drw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text089() As String
        Get
            Return Manager.GetString("drx", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text090() As String
        Get
            Return Manager.GetString("uE3zv89qP4_gpLqVES1Tz8alv5g1wXi1wwRWvrzZnGWEKA6b0Savfzt6S9WJkEMuqA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text091() As String
        Get
            Return Manager.GetString("dry", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text092() As String
        Get
            Return Manager.GetString("caeUtmqMPn1eliZrP3APW305Bws75vNAtvbZijKEv4IPv", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text093() As String
        Get
            Return Manager.GetString("caeUtmqMPn1eliZrP3APW305Bws75vNOl5JlZtvwOzZyI", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text094() As String
        Get
            Return Manager.GetString("dsb", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text095() As String
        Get
            Return Manager.GetString("dsc", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text096() As String
        Get
            Return Manager.GetString("dsd", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text097() As String
        Get
            Return Manager.GetString("dse", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text098() As String
        Get
            Return Manager.GetString("caeUtmqMPn1eliZrP3APW305Bws75vN_JsKyP547958K9_7b1Ys", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text099() As String
        Get
            Return Manager.GetString("dsg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text100() As String
        Get
            Return Manager.GetString("dsh", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text101() As String
        Get
            Return Manager.GetString("dsi", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text102() As String
        Get
            Return Manager.GetString("cf1P_b3sduzewzFg5hE1FUi6uSemtLClfZCcxFojBE8GxxjJX5pkSxhzAhX3g4GGlm0A0G30uAa", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text103() As String
        Get
            Return Manager.GetString("dsj", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text104() As String
        Get
            Return Manager.GetString("dsk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text105() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcnCMJG6yByfSaeSi8uewmR", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text106() As String
        Get
            Return Manager.GetString("dsm", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text107() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpAh02wkwB3kwadMB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text108() As String
        Get
            Return Manager.GetString("dso", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text109() As String
        Get
            Return Manager.GetString("_L9pXXoqFsfY5pHnxIvP8sDwWPVD9zq8hvJ1FYjlnfkQP3cov8Ex9yfgSDdI8lN6dw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text110() As String
        Get
            Return Manager.GetString("dsp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text111() As String
        Get
            Return Manager.GetString("dsq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text112() As String
        Get
            Return Manager.GetString("YJ2HDZg03hqJ6JjxORrqsm7lYt9CC6o2VLHsGjniKYyl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text113() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpAh02wkwB3kwadMC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text114() As String
        Get
            Return Manager.GetString("dss", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text115() As String
        Get
            Return Manager.GetString("JyJqE_vS3j0IoCqvrheNcfw8muZC6vLuUSlgtAdMMHCOLJ5Bn1O1CrUfvR4_yw6EZQ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text116() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpAh02wkwB3kwadMD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text117() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpARliUTEpJy_RPK3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text118() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpAyRry3ugaDSotSR", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text119() As String
        Get
            Return Manager.GetString("dsw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text120() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpCQY07lQxt7k3X6DlA4FJrYVl4a66fOnj9Kcxug9kXSi4pT0QPjodCWmxZ_", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text121() As String
        Get
            Return Manager.GetString("dsy", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text122() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpVk7Ewo4bEp43LQ$", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text123() As String
        Get
            Return Manager.GetString("dta", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text124() As String
        Get
            Return Manager.GetString("dtb", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text125() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31gMg9ekWy_PccuuOjUAxaHa11alUObyIw6bHNWM7F7qVJkyE", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text126() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31gMqh8VvKRoJ76rcnTrqaHq_7gh4KExlNpU0Rb8znEjD90h0vstSpaP6a_HaX8ote52bJfFxf6_F_Q$$", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text127() As String
        Get
            Return Manager.GetString("B_3Dl67rpHCcN4l9m7Ae5DsoJbPzwCrxfVMArJot7Cbs", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text128() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31gMqh8VvKRoJ76rcnTrqaIlTlhHWJdK5KKtp7OpYE3KK$", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text129() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31gMqh8VvKRoJ76rcnTrqaIlTlhHWJdK5KKtp7OpYE3KL", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text130() As String
        Get
            Return Manager.GetString("PpyzBknLrFA2LIv5n_OX2EFtXfVJFVxFuz2SjGwifOHK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text131() As String
        Get
            Return Manager.GetString("dtg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text132() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31gMqh8VvKRoJ76rcnTrqaItoflHod9f9wP-M8Qtuim5KNQ$", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text133() As String
        Get
            Return Manager.GetString("TscG7TJwlbtphv3dpZSsT0cGDRwMcJ5ZexcsI9fRuGhfm4ZFJ9zlKlnEBMm_wnmUrA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text134() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31iIB8aIJiqqLN4jE9lSEu9DwCmUgHuJyll8_76QLEhYP1w==", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text135() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31nAUyis0k+6Simg658FIij4fhlQ6R0w==", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text136() As String
        Get
            Return Manager.GetString("dtk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text137() As String
        Get
            Return Manager.GetString("dtl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text138() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31kNGxycmNufFJ-IAvALJElxdOngw==", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text139() As String
        Get
            Return Manager.GetString("i0trvMqJKBxOKBhOxeRedYa8XG_bxmR_ZN_dz3RfHO41", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text140() As String
        Get
            Return Manager.GetString("dtn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text141() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31kNGxycmNufFJ-IAvALJElxdOng27qvR0jMDZ5QwjqYlQzFL", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text142() As String
        Get
            Return Manager.GetString("jvbr8W7L1aIoGhM6CphRh2HBaaeG0IVIdAeT4wQZ5xtoxuzIYUppPzmNugCsZChD4g", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text143() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31mhgfgzkux6eiEP0we0GHWw==", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text144() As String
        Get
            Return Manager.GetString("dtq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text145() As String
        Get
            Return Manager.GetString("L6jl_4uDq9sgnm6ujENprzHQj294IFUHkN_6EnHt21X9", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text146() As String
        Get
            Return Manager.GetString("YS8Qd_JURKU4yae4_a3PUxSTW87OZMsErkcz_FaDAIdk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text147() As String
        Get
            Return Manager.GetString("dtr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text148() As String
        Get
            Return Manager.GetString("dts", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text149() As String
        Get
            Return Manager.GetString("Jtoym6Oz7zbQ7kbKwbzUa9DPx8AliQ35tRJ7PJtYvo1Z", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text150() As String
        Get
            Return Manager.GetString("dtt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text151() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31sDMuAT8PAOs60X3wMt9LUD0wUhpzLnZIaE87gJztg==", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text152() As String
        Get
            Return Manager.GetString("A5CPX8mRkrbN1hucCyaRxzeMzhxVHS5V4HdtdMwDP6VE", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text153() As String
        Get
            Return Manager.GetString("dtv", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text154() As String
        Get
            Return Manager.GetString("dtw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text155() As String
        Get
            Return Manager.GetString("dtx", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text156() As String
        Get
            Return Manager.GetString("qEFe00qNF40MYjAnjJgzH97HsJdCK_rlwZo23jj1ZNg7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text157() As String
        Get
            Return Manager.GetString("JI9_tAlw0DIKtz8yag_j0hynmlwVpsV23mAgl2upqJy7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text158() As String
        Get
            Return Manager.GetString("_Ltgm2MWbzUzYepy0hH_6kRtAqrazBy1vymWGRKLyLEw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text159() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpCQY07lR7ggV3MBuFUrltsp2NPF_S25XgepDHWQv3kjG0les2YvPKUXXy9oJ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text160() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpCQY07lR7ggV3MBwQaayBsZW9tVKeKPbDkXRXw", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Text161() As String
        Get
            Return Manager.GetString("dBOfA6ykh6LAN5_pVYnK1pHpsvuUiBlOGeMItgAAupW31glg5cAxxlo0dAOGnuYc_NcmpTZZuaWs4BTpb4tIyPlXftYVl4a66fOnj9Kcxug9kXSi4pT0QPjodCWmxZ_", resourceCulture)
        End Get
    End Property
End Class
