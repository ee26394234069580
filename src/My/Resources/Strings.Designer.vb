Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Strings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DWSIM.Thermodynamics.Strings", GetType(Strings).Assembly)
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
        
        Friend Shared ReadOnly Property DescBOPP() As String
            Get
                Return ResourceManager.GetString("DescBOPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescCOPP() As String
            Get
                Return ResourceManager.GetString("DescCOPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescCPPP() As String
            Get
                Return ResourceManager.GetString("DescCPPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescCSLKPP() As String
            Get
                Return ResourceManager.GetString("DescCSLKPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescCSPP() As String
            Get
                Return ResourceManager.GetString("DescCSPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescEUPP() As String
            Get
                Return ResourceManager.GetString("DescEUPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescFPP() As String
            Get
                Return ResourceManager.GetString("DescFPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescGSLKPP() As String
            Get
                Return ResourceManager.GetString("DescGSLKPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescLKPPP() As String
            Get
                Return ResourceManager.GetString("DescLKPPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescMUPP() As String
            Get
                Return ResourceManager.GetString("DescMUPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescNRTLPP() As String
            Get
                Return ResourceManager.GetString("DescNRTLPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescNUPP() As String
            Get
                Return ResourceManager.GetString("DescNUPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescPCSAFTPP() As String
            Get
                Return ResourceManager.GetString("DescPCSAFTPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescPengRobinsonIWVTPP() As String
            Get
                Return ResourceManager.GetString("DescPengRobinsonIWVTPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescPengRobinsonMP() As String
            Get
                Return ResourceManager.GetString("DescPengRobinsonMP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescPengRobinsonPP() As String
            Get
                Return ResourceManager.GetString("DescPengRobinsonPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescPRLK() As String
            Get
                Return ResourceManager.GetString("DescPRLK", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescPRSV2PP() As String
            Get
                Return ResourceManager.GetString("DescPRSV2PP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescPRSV2VLPP() As String
            Get
                Return ResourceManager.GetString("DescPRSV2VLPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescPRWSPP() As String
            Get
                Return ResourceManager.GetString("DescPRWSPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Descrio1() As String
            Get
                Return ResourceManager.GetString("Descrio1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescRPP() As String
            Get
                Return ResourceManager.GetString("DescRPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescSEAPP() As String
            Get
                Return ResourceManager.GetString("DescSEAPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescSoaveRedlichKwongSRK() As String
            Get
                Return ResourceManager.GetString("DescSoaveRedlichKwongSRK", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescSourWaterPP() As String
            Get
                Return ResourceManager.GetString("DescSourWaterPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescSRKMP() As String
            Get
                Return ResourceManager.GetString("DescSRKMP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescSteamTablesPP() As String
            Get
                Return ResourceManager.GetString("DescSteamTablesPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescUNIQUACPP() As String
            Get
                Return ResourceManager.GetString("DescUNIQUACPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescUPP() As String
            Get
                Return ResourceManager.GetString("DescUPP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorInvalidFlashSpecValue() As String
            Get
                Return ResourceManager.GetString("ErrorInvalidFlashSpecValue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MSTR_Desc() As String
            Get
                Return ResourceManager.GetString("MSTR_Desc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MSTR_Name() As String
            Get
                Return ResourceManager.GetString("MSTR_Name", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ParallelPInvokeError() As String
            Get
                Return ResourceManager.GetString("ParallelPInvokeError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_ENTH_CP_CALC_METHOD() As String
            Get
                Return ResourceManager.GetString("PP_ENTH_CP_CALC_METHOD", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_EXP_LIQDENS_PCORRECTION() As String
            Get
                Return ResourceManager.GetString("PP_EXP_LIQDENS_PCORRECTION", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_FLASHALGORITHM() As String
            Get
                Return ResourceManager.GetString("PP_FLASHALGORITHM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_FLASHALGORITHMFASTMODE() As String
            Get
                Return ResourceManager.GetString("PP_FLASHALGORITHMFASTMODE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_FLASHALGORITHMIDEALKFALLBACK() As String
            Get
                Return ResourceManager.GetString("PP_FLASHALGORITHMIDEALKFALLBACK", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_IDEAL_MIXRULE_LIQDENS() As String
            Get
                Return ResourceManager.GetString("PP_IDEAL_MIXRULE_LIQDENS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_IDEAL_VAPOR_PHASE_FUG() As String
            Get
                Return ResourceManager.GetString("PP_IDEAL_VAPOR_PHASE_FUG", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_IGNORE_MISSING_IPS() As String
            Get
                Return ResourceManager.GetString("PP_IGNORE_MISSING_IPS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_IGNORE_SALINITY_LIMIT() As String
            Get
                Return ResourceManager.GetString("PP_IGNORE_SALINITY_LIMIT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_IGNORE_VAPOR_FRACTION_LIMIT() As String
            Get
                Return ResourceManager.GetString("PP_IGNORE_VAPOR_FRACTION_LIMIT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_LIQVISC_PCORRECTION() As String
            Get
                Return ResourceManager.GetString("PP_LIQVISC_PCORRECTION", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PHFELT() As String
            Get
                Return ResourceManager.GetString("PP_PHFELT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PHFILT() As String
            Get
                Return ResourceManager.GetString("PP_PHFILT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PHFMEI() As String
            Get
                Return ResourceManager.GetString("PP_PHFMEI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PHFMII() As String
            Get
                Return ResourceManager.GetString("PP_PHFMII", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_POYNTING() As String
            Get
                Return ResourceManager.GetString("PP_POYNTING", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PSFELT() As String
            Get
                Return ResourceManager.GetString("PP_PSFELT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PSFILT() As String
            Get
                Return ResourceManager.GetString("PP_PSFILT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PSFMEI() As String
            Get
                Return ResourceManager.GetString("PP_PSFMEI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PSFMII() As String
            Get
                Return ResourceManager.GetString("PP_PSFMII", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PTFELT() As String
            Get
                Return ResourceManager.GetString("PP_PTFELT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PTFILT() As String
            Get
                Return ResourceManager.GetString("PP_PTFILT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PTFMEI() As String
            Get
                Return ResourceManager.GetString("PP_PTFMEI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_PTFMII() As String
            Get
                Return ResourceManager.GetString("PP_PTFMII", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_RIG_BUB_DEW_FLASH_INIT() As String
            Get
                Return ResourceManager.GetString("PP_RIG_BUB_DEW_FLASH_INIT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_USE_EOS_LIQDENS() As String
            Get
                Return ResourceManager.GetString("PP_USE_EOS_LIQDENS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_USE_EOS_VOLUME_SHIFT() As String
            Get
                Return ResourceManager.GetString("PP_USE_EOS_VOLUME_SHIFT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_USE_IDEAL_SOLID_FUGACITY() As String
            Get
                Return ResourceManager.GetString("PP_USE_IDEAL_SOLID_FUGACITY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_USEEXPLIQDENS() As String
            Get
                Return ResourceManager.GetString("PP_USEEXPLIQDENS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PP_USEEXPLIQTHERMALCOND() As String
            Get
                Return ResourceManager.GetString("PP_USEEXPLIQTHERMALCOND", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashError() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashMaxIt() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashMaxIt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashMaxIt2() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashMaxIt2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashPHInternalLoopError() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashPHInternalLoopError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashPHMaxExtIt() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashPHMaxExtIt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashPHMaxIntIt() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashPHMaxIntIt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlasHPHTempError() As String
            Get
                Return ResourceManager.GetString("PropPack_FlasHPHTempError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashPSFError() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashPSFError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashPSInternalLoopError() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashPSInternalLoopError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashPSMaxExtIt() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashPSMaxExtIt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashPSMaxIntIt() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashPSMaxIntIt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlasHPSTempError() As String
            Get
                Return ResourceManager.GetString("PropPack_FlasHPSTempError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashPVNotSupported() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashPVNotSupported", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashTHNotSupported() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashTHNotSupported", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashTPVapFracError() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashTPVapFracError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashTrivialSolution() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashTrivialSolution", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_FlashTSNotSupported() As String
            Get
                Return ResourceManager.GetString("PropPack_FlashTSNotSupported", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PropPack_ZError() As String
            Get
                Return ResourceManager.GetString("PropPack_ZError", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
