Option Strict On
Option Explicit On

Imports System

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
Friend NotInheritable Class LocalizedStrings

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Sub New()
    End Sub

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    Friend Shared Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(ResourceStrings.DecodeString(-1519583568), GetType(LocalizedStrings).Assembly)
            resourceMan = temp
        End If
        Return resourceMan
    End Function

    Friend Shared Function GetCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function

    '''<summary>
    '''  Overrides the culture used for all resource lookups of this class.
    '''</summary>
    Friend Shared Sub SetCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub

    Friend Shared Function GetResourceString001() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583522), resourceCulture)
    End Function
    Friend Shared Function GetResourceString002() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583551), resourceCulture)
    End Function
    Friend Shared Function GetResourceString003() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583541), resourceCulture)
    End Function
    Friend Shared Function GetResourceString004() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583492), resourceCulture)
    End Function
    Friend Shared Function GetResourceString005() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583519), resourceCulture)
    End Function
    Friend Shared Function GetResourceString006() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583510), resourceCulture)
    End Function
    Friend Shared Function GetResourceString007() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583969), resourceCulture)
    End Function
    Friend Shared Function GetResourceString008() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584000), resourceCulture)
    End Function
    Friend Shared Function GetResourceString009() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583947), resourceCulture)
    End Function
    Friend Shared Function GetResourceString010() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583938), resourceCulture)
    End Function
    Friend Shared Function GetResourceString011() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583965), resourceCulture)
    End Function
    Friend Shared Function GetResourceString012() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583916), resourceCulture)
    End Function
    Friend Shared Function GetResourceString013() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583911), resourceCulture)
    End Function
    Friend Shared Function GetResourceString014() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583933), resourceCulture)
    End Function
    Friend Shared Function GetResourceString015() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583884), resourceCulture)
    End Function
    Friend Shared Function GetResourceString016() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583879), resourceCulture)
    End Function
    Friend Shared Function GetResourceString017() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583902), resourceCulture)
    End Function
    Friend Shared Function GetResourceString018() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583849), resourceCulture)
    End Function
    Friend Shared Function GetResourceString019() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583848), resourceCulture)
    End Function
    Friend Shared Function GetResourceString020() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583859), resourceCulture)
    End Function
    Friend Shared Function GetResourceString021() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583818), resourceCulture)
    End Function
    Friend Shared Function GetResourceString022() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583813), resourceCulture)
    End Function
    Friend Shared Function GetResourceString023() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583828), resourceCulture)
    End Function
    Friend Shared Function GetResourceString024() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583791), resourceCulture)
    End Function
    Friend Shared Function GetResourceString025() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583781), resourceCulture)
    End Function
    Friend Shared Function GetResourceString026() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583796), resourceCulture)
    End Function
    Friend Shared Function GetResourceString027() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583759), resourceCulture)
    End Function
    Friend Shared Function GetResourceString028() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583750), resourceCulture)
    End Function
    Friend Shared Function GetResourceString029() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519583761), resourceCulture)
    End Function
    Friend Shared Function GetResourceString030() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584240), resourceCulture)
    End Function
    Friend Shared Function GetResourceString031() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584251), resourceCulture)
    End Function
    Friend Shared Function GetResourceString032() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584242), resourceCulture)
    End Function
    Friend Shared Function GetResourceString033() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584205), resourceCulture)
    End Function
    Friend Shared Function GetResourceString034() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584220), resourceCulture)
    End Function
    Friend Shared Function GetResourceString035() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584215), resourceCulture)
    End Function
    Friend Shared Function GetResourceString036() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584173), resourceCulture)
    End Function
    Friend Shared Function GetResourceString037() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584188), resourceCulture)
    End Function
    Friend Shared Function GetResourceString038() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584183), resourceCulture)
    End Function
    Friend Shared Function GetResourceString039() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584142), resourceCulture)
    End Function
    Friend Shared Function GetResourceString040() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584153), resourceCulture)
    End Function
    Friend Shared Function GetResourceString041() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584152), resourceCulture)
    End Function
    Friend Shared Function GetResourceString042() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584099), resourceCulture)
    End Function
    Friend Shared Function GetResourceString043() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584122), resourceCulture)
    End Function
    Friend Shared Function GetResourceString044() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584117), resourceCulture)
    End Function
    Friend Shared Function GetResourceString045() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584068), resourceCulture)
    End Function
    Friend Shared Function GetResourceString046() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584095), resourceCulture)
    End Function
    Friend Shared Function GetResourceString047() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584085), resourceCulture)
    End Function
    Friend Shared Function GetResourceString048() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584036), resourceCulture)
    End Function
    Friend Shared Function GetResourceString049() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584063), resourceCulture)
    End Function
    Friend Shared Function GetResourceString050() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584054), resourceCulture)
    End Function
    Friend Shared Function GetResourceString051() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584001), resourceCulture)
    End Function
    Friend Shared Function GetResourceString052() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519584032), resourceCulture)
    End Function
    Friend Shared Function GetResourceString053() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590635), resourceCulture)
    End Function
    Friend Shared Function GetResourceString054() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590626), resourceCulture)
    End Function
    Friend Shared Function GetResourceString055() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590653), resourceCulture)
    End Function
    Friend Shared Function GetResourceString056() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590604), resourceCulture)
    End Function
    Friend Shared Function GetResourceString057() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590599), resourceCulture)
    End Function
    Friend Shared Function GetResourceString058() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590621), resourceCulture)
    End Function
    Friend Shared Function GetResourceString059() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590572), resourceCulture)
    End Function
    Friend Shared Function GetResourceString060() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590567), resourceCulture)
    End Function
    Friend Shared Function GetResourceString061() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590590), resourceCulture)
    End Function
    Friend Shared Function GetResourceString062() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590537), resourceCulture)
    End Function
    Friend Shared Function GetResourceString063() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590536), resourceCulture)
    End Function
    Friend Shared Function GetResourceString064() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590547), resourceCulture)
    End Function
    Friend Shared Function GetResourceString065() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590506), resourceCulture)
    End Function
    Friend Shared Function GetResourceString066() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590501), resourceCulture)
    End Function
    Friend Shared Function GetResourceString067() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590516), resourceCulture)
    End Function
    Friend Shared Function GetResourceString068() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590479), resourceCulture)
    End Function
    Friend Shared Function GetResourceString069() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590469), resourceCulture)
    End Function
    Friend Shared Function GetResourceString070() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590484), resourceCulture)
    End Function
    Friend Shared Function GetResourceString071() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590447), resourceCulture)
    End Function
    Friend Shared Function GetResourceString072() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590438), resourceCulture)
    End Function
    Friend Shared Function GetResourceString073() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590449), resourceCulture)
    End Function
    Friend Shared Function GetResourceString074() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590416), resourceCulture)
    End Function
    Friend Shared Function GetResourceString075() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590427), resourceCulture)
    End Function
    Friend Shared Function GetResourceString076() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590418), resourceCulture)
    End Function
    Friend Shared Function GetResourceString077() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590893), resourceCulture)
    End Function
    Friend Shared Function GetResourceString078() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590908), resourceCulture)
    End Function
    Friend Shared Function GetResourceString079() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590903), resourceCulture)
    End Function
    Friend Shared Function GetResourceString080() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590861), resourceCulture)
    End Function
    Friend Shared Function GetResourceString081() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590876), resourceCulture)
    End Function
    Friend Shared Function GetResourceString082() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590871), resourceCulture)
    End Function
    Friend Shared Function GetResourceString083() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590830), resourceCulture)
    End Function
    Friend Shared Function GetResourceString084() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590841), resourceCulture)
    End Function
    Friend Shared Function GetResourceString085() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590840), resourceCulture)
    End Function
    Friend Shared Function GetResourceString086() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590787), resourceCulture)
    End Function
    Friend Shared Function GetResourceString087() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590810), resourceCulture)
    End Function
    Friend Shared Function GetResourceString088() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590805), resourceCulture)
    End Function
    Friend Shared Function GetResourceString089() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590756), resourceCulture)
    End Function
    Friend Shared Function GetResourceString090() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590783), resourceCulture)
    End Function
    Friend Shared Function GetResourceString091() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590773), resourceCulture)
    End Function
    Friend Shared Function GetResourceString092() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590724), resourceCulture)
    End Function
    Friend Shared Function GetResourceString093() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590751), resourceCulture)
    End Function
    Friend Shared Function GetResourceString094() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590742), resourceCulture)
    End Function
    Friend Shared Function GetResourceString095() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590689), resourceCulture)
    End Function
    Friend Shared Function GetResourceString096() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590720), resourceCulture)
    End Function
    Friend Shared Function GetResourceString097() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590667), resourceCulture)
    End Function
    Friend Shared Function GetResourceString098() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590658), resourceCulture)
    End Function
    Friend Shared Function GetResourceString099() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590685), resourceCulture)
    End Function
    Friend Shared Function GetResourceString100() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591148), resourceCulture)
    End Function
    Friend Shared Function GetResourceString101() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591138), resourceCulture)
    End Function
    Friend Shared Function GetResourceString102() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591165), resourceCulture)
    End Function
    Friend Shared Function GetResourceString103() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591116), resourceCulture)
    End Function
    Friend Shared Function GetResourceString104() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591111), resourceCulture)
    End Function
    Friend Shared Function GetResourceString105() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591134), resourceCulture)
    End Function
    Friend Shared Function GetResourceString106() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591081), resourceCulture)
    End Function
    Friend Shared Function GetResourceString107() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591080), resourceCulture)
    End Function
    Friend Shared Function GetResourceString108() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591091), resourceCulture)
    End Function
    Friend Shared Function GetResourceString109() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591050), resourceCulture)
    End Function
    Friend Shared Function GetResourceString110() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591045), resourceCulture)
    End Function
    Friend Shared Function GetResourceString111() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591060), resourceCulture)
    End Function
    Friend Shared Function GetResourceString112() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591017), resourceCulture)
    End Function
    Friend Shared Function GetResourceString113() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591015), resourceCulture)
    End Function
    Friend Shared Function GetResourceString114() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591038), resourceCulture)
    End Function
    Friend Shared Function GetResourceString115() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590985), resourceCulture)
    End Function
    Friend Shared Function GetResourceString116() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590984), resourceCulture)
    End Function
    Friend Shared Function GetResourceString117() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590995), resourceCulture)
    End Function
    Friend Shared Function GetResourceString118() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590954), resourceCulture)
    End Function
    Friend Shared Function GetResourceString119() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590949), resourceCulture)
    End Function
    Friend Shared Function GetResourceString120() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590964), resourceCulture)
    End Function
    Friend Shared Function GetResourceString121() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590927), resourceCulture)
    End Function
    Friend Shared Function GetResourceString122() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590918), resourceCulture)
    End Function
    Friend Shared Function GetResourceString123() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590929), resourceCulture)
    End Function
    Friend Shared Function GetResourceString124() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591407), resourceCulture)
    End Function
    Friend Shared Function GetResourceString125() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591398), resourceCulture)
    End Function
    Friend Shared Function GetResourceString126() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591409), resourceCulture)
    End Function
    Friend Shared Function GetResourceString127() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591376), resourceCulture)
    End Function
    Friend Shared Function GetResourceString128() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591387), resourceCulture)
    End Function
    Friend Shared Function GetResourceString129() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591378), resourceCulture)
    End Function
    Friend Shared Function GetResourceString130() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591341), resourceCulture)
    End Function
    Friend Shared Function GetResourceString131() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591356), resourceCulture)
    End Function
    Friend Shared Function GetResourceString132() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591351), resourceCulture)
    End Function
    Friend Shared Function GetResourceString133() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591310), resourceCulture)
    End Function
    Friend Shared Function GetResourceString134() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591321), resourceCulture)
    End Function
    Friend Shared Function GetResourceString135() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591319), resourceCulture)
    End Function
    Friend Shared Function GetResourceString136() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591278), resourceCulture)
    End Function
    Friend Shared Function GetResourceString137() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591289), resourceCulture)
    End Function
    Friend Shared Function GetResourceString138() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591288), resourceCulture)
    End Function
    Friend Shared Function GetResourceString139() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591235), resourceCulture)
    End Function
    Friend Shared Function GetResourceString140() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591258), resourceCulture)
    End Function
    Friend Shared Function GetResourceString141() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591253), resourceCulture)
    End Function
    Friend Shared Function GetResourceString142() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591204), resourceCulture)
    End Function
    Friend Shared Function GetResourceString143() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591231), resourceCulture)
    End Function
    Friend Shared Function GetResourceString144() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591222), resourceCulture)
    End Function
    Friend Shared Function GetResourceString145() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591169), resourceCulture)
    End Function
    Friend Shared Function GetResourceString146() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591199), resourceCulture)
    End Function
    Friend Shared Function GetResourceString147() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519591190), resourceCulture)
    End Function
    Friend Shared Function GetResourceString148() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589601), resourceCulture)
    End Function
    Friend Shared Function GetResourceString149() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589632), resourceCulture)
    End Function
    Friend Shared Function GetResourceString150() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589579), resourceCulture)
    End Function
    Friend Shared Function GetResourceString151() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589570), resourceCulture)
    End Function
    Friend Shared Function GetResourceString152() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589597), resourceCulture)
    End Function
    Friend Shared Function GetResourceString153() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589548), resourceCulture)
    End Function
    Friend Shared Function GetResourceString154() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589543), resourceCulture)
    End Function
    Friend Shared Function GetResourceString155() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589566), resourceCulture)
    End Function
    Friend Shared Function GetResourceString156() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589513), resourceCulture)
    End Function
    Friend Shared Function GetResourceString157() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589511), resourceCulture)
    End Function
    Friend Shared Function GetResourceString158() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589534), resourceCulture)
    End Function
    Friend Shared Function GetResourceString159() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589481), resourceCulture)
    End Function
    Friend Shared Function GetResourceString160() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589480), resourceCulture)
    End Function
    Friend Shared Function GetResourceString161() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589491), resourceCulture)
    End Function
    Friend Shared Function GetResourceString162() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589450), resourceCulture)
    End Function
    Friend Shared Function GetResourceString163() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589445), resourceCulture)
    End Function
    Friend Shared Function GetResourceString164() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589460), resourceCulture)
    End Function
    Friend Shared Function GetResourceString165() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589423), resourceCulture)
    End Function
    Friend Shared Function GetResourceString166() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589414), resourceCulture)
    End Function
    Friend Shared Function GetResourceString167() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589425), resourceCulture)
    End Function
    Friend Shared Function GetResourceString168() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589391), resourceCulture)
    End Function
    Friend Shared Function GetResourceString169() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589382), resourceCulture)
    End Function
    Friend Shared Function GetResourceString170() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589393), resourceCulture)
    End Function
    Friend Shared Function GetResourceString171() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589872), resourceCulture)
    End Function
    Friend Shared Function GetResourceString172() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589883), resourceCulture)
    End Function
    Friend Shared Function GetResourceString173() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589874), resourceCulture)
    End Function
    Friend Shared Function GetResourceString174() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589837), resourceCulture)
    End Function
    Friend Shared Function GetResourceString175() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589852), resourceCulture)
    End Function
    Friend Shared Function GetResourceString176() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589847), resourceCulture)
    End Function
    Friend Shared Function GetResourceString177() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589806), resourceCulture)
    End Function
    Friend Shared Function GetResourceString178() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589817), resourceCulture)
    End Function
    Friend Shared Function GetResourceString179() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589815), resourceCulture)
    End Function
    Friend Shared Function GetResourceString180() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589774), resourceCulture)
    End Function
    Friend Shared Function GetResourceString181() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589785), resourceCulture)
    End Function
    Friend Shared Function GetResourceString182() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589784), resourceCulture)
    End Function
    Friend Shared Function GetResourceString183() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589731), resourceCulture)
    End Function
    Friend Shared Function GetResourceString184() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589754), resourceCulture)
    End Function
    Friend Shared Function GetResourceString185() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589749), resourceCulture)
    End Function
    Friend Shared Function GetResourceString186() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589700), resourceCulture)
    End Function
    Friend Shared Function GetResourceString187() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589727), resourceCulture)
    End Function
    Friend Shared Function GetResourceString188() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589718), resourceCulture)
    End Function
    Friend Shared Function GetResourceString189() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589665), resourceCulture)
    End Function
    Friend Shared Function GetResourceString190() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589695), resourceCulture)
    End Function
    Friend Shared Function GetResourceString191() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589686), resourceCulture)
    End Function
    Friend Shared Function GetResourceString192() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589633), resourceCulture)
    End Function
    Friend Shared Function GetResourceString193() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589664), resourceCulture)
    End Function
    Friend Shared Function GetResourceString194() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590123), resourceCulture)
    End Function
    Friend Shared Function GetResourceString195() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590114), resourceCulture)
    End Function
    Friend Shared Function GetResourceString196() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590141), resourceCulture)
    End Function
    Friend Shared Function GetResourceString197() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590092), resourceCulture)
    End Function
    Friend Shared Function GetResourceString198() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590087), resourceCulture)
    End Function
    Friend Shared Function GetResourceString199() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590110), resourceCulture)
    End Function
    Friend Shared Function GetResourceString200() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590057), resourceCulture)
    End Function
    Friend Shared Function GetResourceString201() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590055), resourceCulture)
    End Function
    Friend Shared Function GetResourceString202() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590078), resourceCulture)
    End Function
    Friend Shared Function GetResourceString203() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590025), resourceCulture)
    End Function
    Friend Shared Function GetResourceString204() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590024), resourceCulture)
    End Function
    Friend Shared Function GetResourceString205() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590035), resourceCulture)
    End Function
    Friend Shared Function GetResourceString206() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589994), resourceCulture)
    End Function
    Friend Shared Function GetResourceString207() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589989), resourceCulture)
    End Function
    Friend Shared Function GetResourceString208() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590004), resourceCulture)
    End Function
    Friend Shared Function GetResourceString209() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589967), resourceCulture)
    End Function
    Friend Shared Function GetResourceString210() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589958), resourceCulture)
    End Function
    Friend Shared Function GetResourceString211() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589969), resourceCulture)
    End Function
    Friend Shared Function GetResourceString212() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589935), resourceCulture)
    End Function
    Friend Shared Function GetResourceString213() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589926), resourceCulture)
    End Function
    Friend Shared Function GetResourceString214() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589937), resourceCulture)
    End Function
    Friend Shared Function GetResourceString215() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589904), resourceCulture)
    End Function
    Friend Shared Function GetResourceString216() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589915), resourceCulture)
    End Function
    Friend Shared Function GetResourceString217() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589906), resourceCulture)
    End Function
    Friend Shared Function GetResourceString218() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590381), resourceCulture)
    End Function
    Friend Shared Function GetResourceString219() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590396), resourceCulture)
    End Function
    Friend Shared Function GetResourceString220() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590391), resourceCulture)
    End Function
    Friend Shared Function GetResourceString221() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590350), resourceCulture)
    End Function
    Friend Shared Function GetResourceString222() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590361), resourceCulture)
    End Function
    Friend Shared Function GetResourceString223() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590354), resourceCulture)
    End Function
    Friend Shared Function GetResourceString224() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590320), resourceCulture)
    End Function
    Friend Shared Function GetResourceString225() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590331), resourceCulture)
    End Function
    Friend Shared Function GetResourceString226() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590322), resourceCulture)
    End Function
    Friend Shared Function GetResourceString227() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590285), resourceCulture)
    End Function
    Friend Shared Function GetResourceString228() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590300), resourceCulture)
    End Function
    Friend Shared Function GetResourceString229() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590295), resourceCulture)
    End Function
    Friend Shared Function GetResourceString230() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590254), resourceCulture)
    End Function
    Friend Shared Function GetResourceString231() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590265), resourceCulture)
    End Function
    Friend Shared Function GetResourceString232() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590264), resourceCulture)
    End Function
    Friend Shared Function GetResourceString233() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590211), resourceCulture)
    End Function
    Friend Shared Function GetResourceString234() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590234), resourceCulture)
    End Function
    Friend Shared Function GetResourceString235() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590232), resourceCulture)
    End Function
    Friend Shared Function GetResourceString236() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590179), resourceCulture)
    End Function
    Friend Shared Function GetResourceString237() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590202), resourceCulture)
    End Function
    Friend Shared Function GetResourceString238() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590197), resourceCulture)
    End Function
    Friend Shared Function GetResourceString239() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590148), resourceCulture)
    End Function
    Friend Shared Function GetResourceString240() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590175), resourceCulture)
    End Function
    Friend Shared Function GetResourceString241() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519590166), resourceCulture)
    End Function
    Friend Shared Function GetResourceString242() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588577), resourceCulture)
    End Function
    Friend Shared Function GetResourceString243() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588608), resourceCulture)
    End Function
    Friend Shared Function GetResourceString244() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588555), resourceCulture)
    End Function
    Friend Shared Function GetResourceString245() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588546), resourceCulture)
    End Function
    Friend Shared Function GetResourceString246() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588576), resourceCulture)
    End Function
    Friend Shared Function GetResourceString247() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588523), resourceCulture)
    End Function
    Friend Shared Function GetResourceString248() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588514), resourceCulture)
    End Function
    Friend Shared Function GetResourceString249() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588541), resourceCulture)
    End Function
    Friend Shared Function GetResourceString250() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588492), resourceCulture)
    End Function
    Friend Shared Function GetResourceString251() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588487), resourceCulture)
    End Function
    Friend Shared Function GetResourceString252() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588510), resourceCulture)
    End Function
    Friend Shared Function GetResourceString253() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588457), resourceCulture)
    End Function
    Friend Shared Function GetResourceString254() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588456), resourceCulture)
    End Function
    Friend Shared Function GetResourceString255() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588467), resourceCulture)
    End Function
    Friend Shared Function GetResourceString256() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588426), resourceCulture)
    End Function
    Friend Shared Function GetResourceString257() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588424), resourceCulture)
    End Function
    Friend Shared Function GetResourceString258() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588435), resourceCulture)
    End Function
    Friend Shared Function GetResourceString259() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588394), resourceCulture)
    End Function
    Friend Shared Function GetResourceString260() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588389), resourceCulture)
    End Function
    Friend Shared Function GetResourceString261() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588404), resourceCulture)
    End Function
    Friend Shared Function GetResourceString262() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588367), resourceCulture)
    End Function
    Friend Shared Function GetResourceString263() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588358), resourceCulture)
    End Function
    Friend Shared Function GetResourceString264() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588369), resourceCulture)
    End Function
    Friend Shared Function GetResourceString265() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588848), resourceCulture)
    End Function
    Friend Shared Function GetResourceString266() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588859), resourceCulture)
    End Function
    Friend Shared Function GetResourceString267() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588850), resourceCulture)
    End Function
    Friend Shared Function GetResourceString268() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588816), resourceCulture)
    End Function
    Friend Shared Function GetResourceString269() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588827), resourceCulture)
    End Function
    Friend Shared Function GetResourceString270() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588818), resourceCulture)
    End Function
    Friend Shared Function GetResourceString271() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588781), resourceCulture)
    End Function
    Friend Shared Function GetResourceString272() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588796), resourceCulture)
    End Function
    Friend Shared Function GetResourceString273() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588791), resourceCulture)
    End Function
    Friend Shared Function GetResourceString274() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588750), resourceCulture)
    End Function
    Friend Shared Function GetResourceString275() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588761), resourceCulture)
    End Function
    Friend Shared Function GetResourceString276() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588760), resourceCulture)
    End Function
    Friend Shared Function GetResourceString277() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588707), resourceCulture)
    End Function
    Friend Shared Function GetResourceString278() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588730), resourceCulture)
    End Function
    Friend Shared Function GetResourceString279() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588728), resourceCulture)
    End Function
    Friend Shared Function GetResourceString280() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588675), resourceCulture)
    End Function
    Friend Shared Function GetResourceString281() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588698), resourceCulture)
    End Function
    Friend Shared Function GetResourceString282() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588693), resourceCulture)
    End Function
    Friend Shared Function GetResourceString283() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588644), resourceCulture)
    End Function
    Friend Shared Function GetResourceString284() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588671), resourceCulture)
    End Function
    Friend Shared Function GetResourceString285() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588662), resourceCulture)
    End Function
    Friend Shared Function GetResourceString286() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588609), resourceCulture)
    End Function
    Friend Shared Function GetResourceString287() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588640), resourceCulture)
    End Function
    Friend Shared Function GetResourceString288() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589099), resourceCulture)
    End Function
    Friend Shared Function GetResourceString289() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589090), resourceCulture)
    End Function
    Friend Shared Function GetResourceString290() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589120), resourceCulture)
    End Function
    Friend Shared Function GetResourceString291() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589067), resourceCulture)
    End Function
    Friend Shared Function GetResourceString292() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589058), resourceCulture)
    End Function
    Friend Shared Function GetResourceString293() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589085), resourceCulture)
    End Function
    Friend Shared Function GetResourceString294() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589036), resourceCulture)
    End Function
    Friend Shared Function GetResourceString295() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589031), resourceCulture)
    End Function
    Friend Shared Function GetResourceString296() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589054), resourceCulture)
    End Function
    Friend Shared Function GetResourceString297() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589001), resourceCulture)
    End Function
    Friend Shared Function GetResourceString298() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589000), resourceCulture)
    End Function
    Friend Shared Function GetResourceString299() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589011), resourceCulture)
    End Function
    Friend Shared Function GetResourceString300() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588970), resourceCulture)
    End Function
    Friend Shared Function GetResourceString301() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588968), resourceCulture)
    End Function
    Friend Shared Function GetResourceString302() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588979), resourceCulture)
    End Function
    Friend Shared Function GetResourceString303() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588938), resourceCulture)
    End Function
    Friend Shared Function GetResourceString304() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588933), resourceCulture)
    End Function
    Friend Shared Function GetResourceString305() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588948), resourceCulture)
    End Function
    Friend Shared Function GetResourceString306() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588911), resourceCulture)
    End Function
    Friend Shared Function GetResourceString307() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588902), resourceCulture)
    End Function
    Friend Shared Function GetResourceString308() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588913), resourceCulture)
    End Function
    Friend Shared Function GetResourceString309() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588880), resourceCulture)
    End Function
    Friend Shared Function GetResourceString310() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588891), resourceCulture)
    End Function
    Friend Shared Function GetResourceString311() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588882), resourceCulture)
    End Function
    Friend Shared Function GetResourceString312() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589360), resourceCulture)
    End Function
    Friend Shared Function GetResourceString313() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589371), resourceCulture)
    End Function
    Friend Shared Function GetResourceString314() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589362), resourceCulture)
    End Function
    Friend Shared Function GetResourceString315() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589325), resourceCulture)
    End Function
    Friend Shared Function GetResourceString316() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589340), resourceCulture)
    End Function
    Friend Shared Function GetResourceString317() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589335), resourceCulture)
    End Function
    Friend Shared Function GetResourceString318() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589294), resourceCulture)
    End Function
    Friend Shared Function GetResourceString319() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589305), resourceCulture)
    End Function
    Friend Shared Function GetResourceString320() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589304), resourceCulture)
    End Function
    Friend Shared Function GetResourceString321() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589251), resourceCulture)
    End Function
    Friend Shared Function GetResourceString322() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589274), resourceCulture)
    End Function
    Friend Shared Function GetResourceString323() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589272), resourceCulture)
    End Function
    Friend Shared Function GetResourceString324() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589219), resourceCulture)
    End Function
    Friend Shared Function GetResourceString325() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589242), resourceCulture)
    End Function
    Friend Shared Function GetResourceString326() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589237), resourceCulture)
    End Function
    Friend Shared Function GetResourceString327() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589188), resourceCulture)
    End Function
    Friend Shared Function GetResourceString328() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589215), resourceCulture)
    End Function
    Friend Shared Function GetResourceString329() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589206), resourceCulture)
    End Function
    Friend Shared Function GetResourceString330() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589153), resourceCulture)
    End Function
    Friend Shared Function GetResourceString331() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589184), resourceCulture)
    End Function
    Friend Shared Function GetResourceString332() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589131), resourceCulture)
    End Function
    Friend Shared Function GetResourceString333() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589122), resourceCulture)
    End Function
    Friend Shared Function GetResourceString334() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589151), resourceCulture)
    End Function
    Friend Shared Function GetResourceString335() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519589141), resourceCulture)
    End Function
    Friend Shared Function GetResourceString336() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587556), resourceCulture)
    End Function
    Friend Shared Function GetResourceString337() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587583), resourceCulture)
    End Function
    Friend Shared Function GetResourceString338() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587574), resourceCulture)
    End Function
    Friend Shared Function GetResourceString339() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587521), resourceCulture)
    End Function
    Friend Shared Function GetResourceString340() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587552), resourceCulture)
    End Function
    Friend Shared Function GetResourceString341() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587499), resourceCulture)
    End Function
    Friend Shared Function GetResourceString342() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587490), resourceCulture)
    End Function
    Friend Shared Function GetResourceString343() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587517), resourceCulture)
    End Function
    Friend Shared Function GetResourceString344() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587468), resourceCulture)
    End Function
    Friend Shared Function GetResourceString345() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587463), resourceCulture)
    End Function
    Friend Shared Function GetResourceString346() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587485), resourceCulture)
    End Function
    Friend Shared Function GetResourceString347() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587436), resourceCulture)
    End Function
    Friend Shared Function GetResourceString348() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587431), resourceCulture)
    End Function
    Friend Shared Function GetResourceString349() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587454), resourceCulture)
    End Function
    Friend Shared Function GetResourceString350() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587401), resourceCulture)
    End Function
    Friend Shared Function GetResourceString351() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587400), resourceCulture)
    End Function
    Friend Shared Function GetResourceString352() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587411), resourceCulture)
    End Function
    Friend Shared Function GetResourceString353() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587370), resourceCulture)
    End Function
    Friend Shared Function GetResourceString354() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587365), resourceCulture)
    End Function
    Friend Shared Function GetResourceString355() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587380), resourceCulture)
    End Function
    Friend Shared Function GetResourceString356() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587343), resourceCulture)
    End Function
    Friend Shared Function GetResourceString357() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587333), resourceCulture)
    End Function
    Friend Shared Function GetResourceString358() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587348), resourceCulture)
    End Function
    Friend Shared Function GetResourceString359() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587823), resourceCulture)
    End Function
    Friend Shared Function GetResourceString360() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587814), resourceCulture)
    End Function
    Friend Shared Function GetResourceString361() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587825), resourceCulture)
    End Function
    Friend Shared Function GetResourceString362() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587792), resourceCulture)
    End Function
    Friend Shared Function GetResourceString363() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587803), resourceCulture)
    End Function
    Friend Shared Function GetResourceString364() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587794), resourceCulture)
    End Function
    Friend Shared Function GetResourceString365() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587757), resourceCulture)
    End Function
    Friend Shared Function GetResourceString366() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587772), resourceCulture)
    End Function
    Friend Shared Function GetResourceString367() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587767), resourceCulture)
    End Function
    Friend Shared Function GetResourceString368() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587725), resourceCulture)
    End Function
    Friend Shared Function GetResourceString369() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587740), resourceCulture)
    End Function
    Friend Shared Function GetResourceString370() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587735), resourceCulture)
    End Function
    Friend Shared Function GetResourceString371() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587694), resourceCulture)
    End Function
    Friend Shared Function GetResourceString372() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587705), resourceCulture)
    End Function
    Friend Shared Function GetResourceString373() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587704), resourceCulture)
    End Function
    Friend Shared Function GetResourceString374() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587651), resourceCulture)
    End Function
    Friend Shared Function GetResourceString375() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587674), resourceCulture)
    End Function
    Friend Shared Function GetResourceString376() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587669), resourceCulture)
    End Function
    Friend Shared Function GetResourceString377() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587620), resourceCulture)
    End Function
    Friend Shared Function GetResourceString378() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587647), resourceCulture)
    End Function
    Friend Shared Function GetResourceString379() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587637), resourceCulture)
    End Function
    Friend Shared Function GetResourceString380() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587588), resourceCulture)
    End Function
    Friend Shared Function GetResourceString381() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587615), resourceCulture)
    End Function
    Friend Shared Function GetResourceString382() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587606), resourceCulture)
    End Function
    Friend Shared Function GetResourceString383() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588065), resourceCulture)
    End Function
    Friend Shared Function GetResourceString384() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588096), resourceCulture)
    End Function
    Friend Shared Function GetResourceString385() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588043), resourceCulture)
    End Function
    Friend Shared Function GetResourceString386() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588034), resourceCulture)
    End Function
    Friend Shared Function GetResourceString387() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588061), resourceCulture)
    End Function
    Friend Shared Function GetResourceString388() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588012), resourceCulture)
    End Function
    Friend Shared Function GetResourceString389() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588007), resourceCulture)
    End Function
    Friend Shared Function GetResourceString390() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588029), resourceCulture)
    End Function
    Friend Shared Function GetResourceString391() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587980), resourceCulture)
    End Function
    Friend Shared Function GetResourceString392() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587975), resourceCulture)
    End Function
    Friend Shared Function GetResourceString393() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587998), resourceCulture)
    End Function
    Friend Shared Function GetResourceString394() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587945), resourceCulture)
    End Function
    Friend Shared Function GetResourceString395() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587944), resourceCulture)
    End Function
    Friend Shared Function GetResourceString396() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587955), resourceCulture)
    End Function
    Friend Shared Function GetResourceString397() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587914), resourceCulture)
    End Function
    Friend Shared Function GetResourceString398() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587909), resourceCulture)
    End Function
    Friend Shared Function GetResourceString399() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587924), resourceCulture)
    End Function
    Friend Shared Function GetResourceString400() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587887), resourceCulture)
    End Function
    Friend Shared Function GetResourceString401() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587877), resourceCulture)
    End Function
    Friend Shared Function GetResourceString402() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587892), resourceCulture)
    End Function
    Friend Shared Function GetResourceString403() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587855), resourceCulture)
    End Function
    Friend Shared Function GetResourceString404() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587846), resourceCulture)
    End Function
    Friend Shared Function GetResourceString405() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519587857), resourceCulture)
    End Function
    Friend Shared Function GetResourceString406() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588336), resourceCulture)
    End Function
    Friend Shared Function GetResourceString407() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588347), resourceCulture)
    End Function
    Friend Shared Function GetResourceString408() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588338), resourceCulture)
    End Function
    Friend Shared Function GetResourceString409() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588301), resourceCulture)
    End Function
    Friend Shared Function GetResourceString410() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588316), resourceCulture)
    End Function
    Friend Shared Function GetResourceString411() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588311), resourceCulture)
    End Function
    Friend Shared Function GetResourceString412() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588269), resourceCulture)
    End Function
    Friend Shared Function GetResourceString413() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588284), resourceCulture)
    End Function
    Friend Shared Function GetResourceString414() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588279), resourceCulture)
    End Function
    Friend Shared Function GetResourceString415() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588238), resourceCulture)
    End Function
    Friend Shared Function GetResourceString416() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588249), resourceCulture)
    End Function
    Friend Shared Function GetResourceString417() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588248), resourceCulture)
    End Function
    Friend Shared Function GetResourceString418() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588195), resourceCulture)
    End Function
    Friend Shared Function GetResourceString419() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588218), resourceCulture)
    End Function
    Friend Shared Function GetResourceString420() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588213), resourceCulture)
    End Function
    Friend Shared Function GetResourceString421() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588164), resourceCulture)
    End Function
    Friend Shared Function GetResourceString422() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588191), resourceCulture)
    End Function
    Friend Shared Function GetResourceString423() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588181), resourceCulture)
    End Function
    Friend Shared Function GetResourceString424() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588132), resourceCulture)
    End Function
    Friend Shared Function GetResourceString425() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588159), resourceCulture)
    End Function
    Friend Shared Function GetResourceString426() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588150), resourceCulture)
    End Function
    Friend Shared Function GetResourceString427() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588097), resourceCulture)
    End Function
    Friend Shared Function GetResourceString428() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519588128), resourceCulture)
    End Function
    Friend Shared Function GetResourceString429() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643883), resourceCulture)
    End Function
    Friend Shared Function GetResourceString430() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643874), resourceCulture)
    End Function
    Friend Shared Function GetResourceString431() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643904), resourceCulture)
    End Function
    Friend Shared Function GetResourceString432() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643893), resourceCulture)
    End Function
    Friend Shared Function GetResourceString433() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643843), resourceCulture)
    End Function
    Friend Shared Function GetResourceString434() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643865), resourceCulture)
    End Function
    Friend Shared Function GetResourceString435() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643863), resourceCulture)
    End Function
    Friend Shared Function GetResourceString436() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643821), resourceCulture)
    End Function
    Friend Shared Function GetResourceString437() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643835), resourceCulture)
    End Function
    Friend Shared Function GetResourceString438() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643825), resourceCulture)
    End Function
    Friend Shared Function GetResourceString439() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643791), resourceCulture)
    End Function
    Friend Shared Function GetResourceString440() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643781), resourceCulture)
    End Function
    Friend Shared Function GetResourceString441() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643795), resourceCulture)
    End Function
    Friend Shared Function GetResourceString442() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643753), resourceCulture)
    End Function
    Friend Shared Function GetResourceString443() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643746), resourceCulture)
    End Function
    Friend Shared Function GetResourceString444() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643776), resourceCulture)
    End Function
    Friend Shared Function GetResourceString445() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643766), resourceCulture)
    End Function
    Friend Shared Function GetResourceString446() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643716), resourceCulture)
    End Function
    Friend Shared Function GetResourceString447() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643738), resourceCulture)
    End Function
    Friend Shared Function GetResourceString448() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643736), resourceCulture)
    End Function
    Friend Shared Function GetResourceString449() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643694), resourceCulture)
    End Function
    Friend Shared Function GetResourceString450() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643708), resourceCulture)
    End Function
    Friend Shared Function GetResourceString451() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643698), resourceCulture)
    End Function
    Friend Shared Function GetResourceString452() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643664), resourceCulture)
    End Function
    Friend Shared Function GetResourceString453() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643654), resourceCulture)
    End Function
    Friend Shared Function GetResourceString454() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643667), resourceCulture)
    End Function
    Friend Shared Function GetResourceString455() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644137), resourceCulture)
    End Function
    Friend Shared Function GetResourceString456() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644135), resourceCulture)
    End Function
    Friend Shared Function GetResourceString457() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644157), resourceCulture)
    End Function
    Friend Shared Function GetResourceString458() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644107), resourceCulture)
    End Function
    Friend Shared Function GetResourceString459() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644097), resourceCulture)
    End Function
    Friend Shared Function GetResourceString460() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644127), resourceCulture)
    End Function
    Friend Shared Function GetResourceString461() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644117), resourceCulture)
    End Function
    Friend Shared Function GetResourceString462() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644067), resourceCulture)
    End Function
    Friend Shared Function GetResourceString463() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644089), resourceCulture)
    End Function
    Friend Shared Function GetResourceString464() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644087), resourceCulture)
    End Function
    Friend Shared Function GetResourceString465() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644048), resourceCulture)
    End Function
    Friend Shared Function GetResourceString466() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644038), resourceCulture)
    End Function
    Friend Shared Function GetResourceString467() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644052), resourceCulture)
    End Function
    Friend Shared Function GetResourceString468() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644010), resourceCulture)
    End Function
    Friend Shared Function GetResourceString469() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644008), resourceCulture)
    End Function
    Friend Shared Function GetResourceString470() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644030), resourceCulture)
    End Function
    Friend Shared Function GetResourceString471() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643980), resourceCulture)
    End Function
    Friend Shared Function GetResourceString472() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643970), resourceCulture)
    End Function
    Friend Shared Function GetResourceString473() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644000), resourceCulture)
    End Function
    Friend Shared Function GetResourceString474() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643990), resourceCulture)
    End Function
    Friend Shared Function GetResourceString475() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643940), resourceCulture)
    End Function
    Friend Shared Function GetResourceString476() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643961), resourceCulture)
    End Function
    Friend Shared Function GetResourceString477() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643959), resourceCulture)
    End Function
    Friend Shared Function GetResourceString478() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643917), resourceCulture)
    End Function
    Friend Shared Function GetResourceString479() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643931), resourceCulture)
    End Function
    Friend Shared Function GetResourceString480() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519643921), resourceCulture)
    End Function
    Friend Shared Function GetResourceString481() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644399), resourceCulture)
    End Function
    Friend Shared Function GetResourceString482() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644389), resourceCulture)
    End Function
    Friend Shared Function GetResourceString483() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644403), resourceCulture)
    End Function
    Friend Shared Function GetResourceString484() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644361), resourceCulture)
    End Function
    Friend Shared Function GetResourceString485() As String
        Return GetResourceManager().GetString(ResourceStrings.DecodeString(-1519644359), resourceCulture)
    End Function
End Class
