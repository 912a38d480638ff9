Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("LorbeVia.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to a.
        '''</summary>
        Friend ReadOnly Property a() As String
            Get
                Return ResourceManager.GetString("a", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to aC.
        '''</summary>
        Friend ReadOnly Property aC() As String
            Get
                Return ResourceManager.GetString("aC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ।.
        '''</summary>
        Friend ReadOnly Property aisaWalaA() As String
            Get
                Return ResourceManager.GetString("aisaWalaA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property allahabadHighcourt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("allahabadHighcourt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property allInOne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("allInOne", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property allInOne1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("allInOne1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property allInOne2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("allInOne2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to allowedLiveTest.
        '''</summary>
        Friend ReadOnly Property allowedLiveTest() As String
            Get
                Return ResourceManager.GetString("allowedLiveTest", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to allowedLiveTestAndResult.
        '''</summary>
        Friend ReadOnly Property allowedLiveTestAndResult() As String
            Get
                Return ResourceManager.GetString("allowedLiveTestAndResult", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to allowedLiveTestResult.
        '''</summary>
        Friend ReadOnly Property allowedLiveTestResult() As String
            Get
                Return ResourceManager.GetString("allowedLiveTestResult", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &amp;.
        '''</summary>
        Friend ReadOnly Property ampersand() As String
            Get
                Return ResourceManager.GetString("ampersand", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to अ.
        '''</summary>
        Friend ReadOnly Property ana() As String
            Get
                Return ResourceManager.GetString("ana", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to LorbeVia.
        '''</summary>
        Friend ReadOnly Property application_name() As String
            Get
                Return ResourceManager.GetString("application_name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to आ ा.
        '''</summary>
        Friend ReadOnly Property asliBadaAaMeChand() As String
            Get
                Return ResourceManager.GetString("asliBadaAaMeChand", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to @.
        '''</summary>
        Friend ReadOnly Property atTheRate() As String
            Get
                Return ResourceManager.GetString("atTheRate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to उ ु.
        '''</summary>
        Friend ReadOnly Property auo() As String
            Get
                Return ResourceManager.GetString("auo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ु.
        '''</summary>
        Friend ReadOnly Property auoMatra() As String
            Get
                Return ResourceManager.GetString("auoMatra", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property awsAccessKeyId() As String
            Get
                Return ResourceManager.GetString("awsAccessKeyId", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property awsRegion() As String
            Get
                Return ResourceManager.GetString("awsRegion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property awsSecretAccessKey() As String
            Get
                Return ResourceManager.GetString("awsSecretAccessKey", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to b.
        '''</summary>
        Friend ReadOnly Property b() As String
            Get
                Return ResourceManager.GetString("b", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to \.
        '''</summary>
        Friend ReadOnly Property backSlash() As String
            Get
                Return ResourceManager.GetString("backSlash", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to `.
        '''</summary>
        Friend ReadOnly Property backTick() As String
            Get
                Return ResourceManager.GetString("backTick", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « » ।.
        '''</summary>
        Friend ReadOnly Property badaAaa() As String
            Get
                Return ResourceManager.GetString("badaAaa", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to आ .
        '''</summary>
        Friend ReadOnly Property badaAaMeChand() As String
            Get
                Return ResourceManager.GetString("badaAaMeChand", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ं .
        '''</summary>
        Friend ReadOnly Property badaDaMeBindi() As String
            Get
                Return ResourceManager.GetString("badaDaMeBindi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to धं.
        '''</summary>
        Friend ReadOnly Property badaDhaMeBindi() As String
            Get
                Return ResourceManager.GetString("badaDhaMeBindi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ओ ो.
        '''</summary>
        Friend ReadOnly Property badaOu() As String
            Get
                Return ResourceManager.GetString("badaOu", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ्र .
        '''</summary>
        Friend ReadOnly Property badiE() As String
            Get
                Return ResourceManager.GetString("badiE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to bC.
        '''</summary>
        Friend ReadOnly Property bC() As String
            Get
                Return ResourceManager.GetString("bC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to भ.
        '''</summary>
        Friend ReadOnly Property bha() As String
            Get
                Return ResourceManager.GetString("bha", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property biharBeltron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("biharBeltron", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property biharCivilCourt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("biharCivilCourt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to blockLiveTest.
        '''</summary>
        Friend ReadOnly Property blockLiveTest() As String
            Get
                Return ResourceManager.GetString("blockLiveTest", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to blockLiveTestAndResult.
        '''</summary>
        Friend ReadOnly Property blockLiveTestAndResult() As String
            Get
                Return ResourceManager.GetString("blockLiveTestAndResult", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to blockLiveTestResult.
        '''</summary>
        Friend ReadOnly Property blockLiveTestResult() As String
            Get
                Return ResourceManager.GetString("blockLiveTestResult", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bsf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bsf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to c.
        '''</summary>
        Friend ReadOnly Property c() As String
            Get
                Return ResourceManager.GetString("c", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ^.
        '''</summary>
        Friend ReadOnly Property caret() As String
            Get
                Return ResourceManager.GetString("caret", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to cC.
        '''</summary>
        Friend ReadOnly Property cC() As String
            Get
                Return ResourceManager.GetString("cC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ं.
        '''</summary>
        Friend ReadOnly Property chandBindu() As String
            Get
                Return ResourceManager.GetString("chandBindu", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ई ि.
        '''</summary>
        Friend ReadOnly Property chotiBee() As String
            Get
                Return ResourceManager.GetString("chotiBee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « भ ी.
        '''</summary>
        Friend ReadOnly Property chotiBhee() As String
            Get
                Return ResourceManager.GetString("chotiBhee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « च ि.
        '''</summary>
        Friend ReadOnly Property chotiChe() As String
            Get
                Return ResourceManager.GetString("chotiChe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « छ ि.
        '''</summary>
        Friend ReadOnly Property chotiChhe() As String
            Get
                Return ResourceManager.GetString("chotiChhe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « छ ्र ि.
        '''</summary>
        Friend ReadOnly Property chotiChhre() As String
            Get
                Return ResourceManager.GetString("chotiChhre", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « द ि.
        '''</summary>
        Friend ReadOnly Property chotiDe() As String
            Get
                Return ResourceManager.GetString("chotiDe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ध ी.
        '''</summary>
        Friend ReadOnly Property chotiDee() As String
            Get
                Return ResourceManager.GetString("chotiDee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ध ि.
        '''</summary>
        Friend ReadOnly Property chotiDhi() As String
            Get
                Return ResourceManager.GetString("chotiDhi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ध ् न ि.
        '''</summary>
        Friend ReadOnly Property chotiDhin() As String
            Get
                Return ResourceManager.GetString("chotiDhin", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ज ्ञ ी.
        '''</summary>
        Friend ReadOnly Property chotiGee() As String
            Get
                Return ResourceManager.GetString("chotiGee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « घ ि.
        '''</summary>
        Friend ReadOnly Property chotiGhi() As String
            Get
                Return ResourceManager.GetString("chotiGhi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ग ् य ी.
        '''</summary>
        Friend ReadOnly Property chotiGyee() As String
            Get
                Return ResourceManager.GetString("chotiGyee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ह ी.
        '''</summary>
        Friend ReadOnly Property chotiHee() As String
            Get
                Return ResourceManager.GetString("chotiHee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ज ी.
        '''</summary>
        Friend ReadOnly Property chotiJee() As String
            Get
                Return ResourceManager.GetString("chotiJee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ज ि.
        '''</summary>
        Friend ReadOnly Property chotiJhi() As String
            Get
                Return ResourceManager.GetString("chotiJhi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « क ी.
        '''</summary>
        Friend ReadOnly Property chotiKee() As String
            Get
                Return ResourceManager.GetString("chotiKee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ख ी.
        '''</summary>
        Friend ReadOnly Property chotiKhee() As String
            Get
                Return ResourceManager.GetString("chotiKhee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ल ी.
        '''</summary>
        Friend ReadOnly Property chotiLee() As String
            Get
                Return ResourceManager.GetString("chotiLee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « म ी.
        '''</summary>
        Friend ReadOnly Property chotiMee() As String
            Get
                Return ResourceManager.GetString("chotiMee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « न ी.
        '''</summary>
        Friend ReadOnly Property chotiNee() As String
            Get
                Return ResourceManager.GetString("chotiNee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « प ी.
        '''</summary>
        Friend ReadOnly Property chotiPee() As String
            Get
                Return ResourceManager.GetString("chotiPee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « र ी.
        '''</summary>
        Friend ReadOnly Property chotiRee() As String
            Get
                Return ResourceManager.GetString("chotiRee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « स ी.
        '''</summary>
        Friend ReadOnly Property chotiSee() As String
            Get
                Return ResourceManager.GetString("chotiSee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ट ि.
        '''</summary>
        Friend ReadOnly Property chotiTe() As String
            Get
                Return ResourceManager.GetString("chotiTe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « त ि.
        '''</summary>
        Friend ReadOnly Property chotiTea() As String
            Get
                Return ResourceManager.GetString("chotiTea", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « थ ी.
        '''</summary>
        Friend ReadOnly Property chotiThee() As String
            Get
                Return ResourceManager.GetString("chotiThee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « ठ ी.
        '''</summary>
        Friend ReadOnly Property chotiThhee() As String
            Get
                Return ResourceManager.GetString("chotiThhee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to « व ी.
        '''</summary>
        Friend ReadOnly Property chotiWee() As String
            Get
                Return ResourceManager.GetString("chotiWee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to :.
        '''</summary>
        Friend ReadOnly Property colon() As String
            Get
                Return ResourceManager.GetString("colon", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ,.
        '''</summary>
        Friend ReadOnly Property comma() As String
            Get
                Return ResourceManager.GetString("comma", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property content() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("content", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CPCT_logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPCT logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to d.
        '''</summary>
        Friend ReadOnly Property d() As String
            Get
                Return ResourceManager.GetString("d", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to यँ.
        '''</summary>
        Friend ReadOnly Property daKeNeecheBindi() As String
            Get
                Return ResourceManager.GetString("daKeNeecheBindi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to दंति.
        '''</summary>
        Friend ReadOnly Property daKeNeecheBindiEkWordMe() As String
            Get
                Return ResourceManager.GetString("daKeNeecheBindiEkWordMe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ≠ र ् ि.
        '''</summary>
        Friend ReadOnly Property daMeRaKiMatra() As String
            Get
                Return ResourceManager.GetString("daMeRaKiMatra", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property day_mode() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("day-mode", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to dC.
        '''</summary>
        Friend ReadOnly Property dC() As String
            Get
                Return ResourceManager.GetString("dC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property developer_name() As String
            Get
                Return ResourceManager.GetString("developer_name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ध.
        '''</summary>
        Friend ReadOnly Property dha() As String
            Get
                Return ResourceManager.GetString("dha", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to धँ.
        '''</summary>
        Friend ReadOnly Property dhaKeNeecheBindi() As String
            Get
                Return ResourceManager.GetString("dhaKeNeecheBindi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to धंति.
        '''</summary>
        Friend ReadOnly Property dhaKeNeecheBindiEkWordMe() As String
            Get
                Return ResourceManager.GetString("dhaKeNeecheBindiEkWordMe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ळ ृ.
        '''</summary>
        Friend ReadOnly Property dhalKeNeecheBindi() As String
            Get
                Return ResourceManager.GetString("dhalKeNeecheBindi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ध्य.
        '''</summary>
        Friend ReadOnly Property dhya() As String
            Get
                Return ResourceManager.GetString("dhya", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dictation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dictation", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to $.
        '''</summary>
        Friend ReadOnly Property dollor() As String
            Get
                Return ResourceManager.GetString("dollor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ".
        '''</summary>
        Friend ReadOnly Property doublequote() As String
            Get
                Return ResourceManager.GetString("doublequote", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to A Great king of Ramayan namely Mr. Rama visited Shivala of Ajjala  at the instigation of the guru Mr nilakantha. He got a large lump of stones from Kolakonda. Lord Mr.Rama went to iyara of Satapalli on the way to Kashi yatra. He  brought Badari narayana from Jyothigupha mountains. Mr. Rama established a huge Shivala. Many of my neighbors are making revered Shiva devotion. This whole land is, called Rajamahendra, is worshipped  Lord Rama. More of me can be told about every sacred place in the Nadu..
        '''</summary>
        Friend ReadOnly Property dummyParagraph() As String
            Get
                Return ResourceManager.GetString("dummyParagraph", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to e.
        '''</summary>
        Friend ReadOnly Property e() As String
            Get
                Return ResourceManager.GetString("e", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to eC.
        '''</summary>
        Friend ReadOnly Property eC() As String
            Get
                Return ResourceManager.GetString("eC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to eight.
        '''</summary>
        Friend ReadOnly Property eight() As String
            Get
                Return ResourceManager.GetString("eight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to It is a long established fact that a reader will be distracted by the
        '''readable content of a page when looking at its layout. The point of using
        '''Lorem Ipsum is that it has a more-or-less normal distribution of letters, as opposed
        '''to using &apos;Content here, content here&apos;, making it look like readable English. Many desktop
        '''publishing packages and web page editors now use Lorem Ipsum as their default model
        '''text, and a search for &apos;lorem ipsum&apos; will uncover many web sites still in their infancy.
        '''Various versions have evolved over the years, sometimes by a [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property englishCourtDefaultParagraph() As String
            Get
                Return ResourceManager.GetString("englishCourtDefaultParagraph", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to An allegedly tidal wave hit Japan rendering large tracts of coastline uninhabitable.
        '''</summary>
        Friend ReadOnly Property englishDefaultParagraph() As String
            Get
                Return ResourceManager.GetString("englishDefaultParagraph", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to An alligator tidal wave hit Japan rendering large tracts of coastline uninhabitable.
        '''</summary>
        Friend ReadOnly Property englishLearningDefaultParagraph() As String
            Get
                Return ResourceManager.GetString("englishLearningDefaultParagraph", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to equalsTo.
        '''</summary>
        Friend ReadOnly Property equalsTo() As String
            Get
                Return ResourceManager.GetString("equalsTo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property examPractice() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("examPractice", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to !.
        '''</summary>
        Friend ReadOnly Property exclamation() As String
            Get
                Return ResourceManager.GetString("exclamation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to f.
        '''</summary>
        Friend ReadOnly Property f() As String
            Get
                Return ResourceManager.GetString("f", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to fC.
        '''</summary>
        Friend ReadOnly Property fC() As String
            Get
                Return ResourceManager.GetString("fC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property firebaseAuthSecret() As String
            Get
                Return ResourceManager.GetString("firebaseAuthSecret", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property firebaseBasePath() As String
            Get
                Return ResourceManager.GetString("firebaseBasePath", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to five.
        '''</summary>
        Friend ReadOnly Property five() As String
            Get
                Return ResourceManager.GetString("five", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to /.
        '''</summary>
        Friend ReadOnly Property forwardSlash() As String
            Get
                Return ResourceManager.GetString("forwardSlash", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to four.
        '''</summary>
        Friend ReadOnly Property four() As String
            Get
                Return ResourceManager.GetString("four", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to g.
        '''</summary>
        Friend ReadOnly Property g() As String
            Get
                Return ResourceManager.GetString("g", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to gC.
        '''</summary>
        Friend ReadOnly Property gC() As String
            Get
                Return ResourceManager.GetString("gC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to घ.
        '''</summary>
        Friend ReadOnly Property gha() As String
            Get
                Return ResourceManager.GetString("gha", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to h.
        '''</summary>
        Friend ReadOnly Property h() As String
            Get
                Return ResourceManager.GetString("h", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to #.
        '''</summary>
        Friend ReadOnly Property hash() As String
            Get
                Return ResourceManager.GetString("hash", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to hC.
        '''</summary>
        Friend ReadOnly Property hC() As String
            Get
                Return ResourceManager.GetString("hC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to bS9QzOzcBE9Svz11AjSmCbQ104rnTKLwfzf4C1m5ttmZaRzi8Fz4loqPxBMAUaf91c4oO5AQmrITFzNqKX7A… [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property hindiCourtDefaultParagraph() As String
            Get
                Return ResourceManager.GetString("hindiCourtDefaultParagraph", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to bS9QzOzcBE9Svz11AjSmCbQ104rnTKLwfzf4C1m5ttmZaRzi8Fz4loqPxBMAUaf91c4oO5AQmrITFzNqKX7AILb + ।.
        '''</summary>
        Friend ReadOnly Property hindiLearningDefaultParagraph() As String
            Get
                Return ResourceManager.GetString("hindiLearningDefaultParagraph", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to -.
        '''</summary>
        Friend ReadOnly Property hyphen() As String
            Get
                Return ResourceManager.GetString("hyphen", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to i.
        '''</summary>
        Friend ReadOnly Property i() As String
            Get
                Return ResourceManager.GetString("i", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to iC.
        '''</summary>
        Friend ReadOnly Property iC() As String
            Get
                Return ResourceManager.GetString("iC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to isOnlineValidationAllowed.
        '''</summary>
        Friend ReadOnly Property isOnlineValidationAllowed() As String
            Get
                Return ResourceManager.GetString("isOnlineValidationAllowed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to j.
        '''</summary>
        Friend ReadOnly Property j() As String
            Get
                Return ResourceManager.GetString("j", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to jC.
        '''</summary>
        Friend ReadOnly Property jC() As String
            Get
                Return ResourceManager.GetString("jC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to k.
        '''</summary>
        Friend ReadOnly Property k() As String
            Get
                Return ResourceManager.GetString("k", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to kC.
        '''</summary>
        Friend ReadOnly Property kC() As String
            Get
                Return ResourceManager.GetString("kC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ख.
        '''</summary>
        Friend ReadOnly Property kha() As String
            Get
                Return ResourceManager.GetString("kha", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ख़.
        '''</summary>
        Friend ReadOnly Property khaa() As String
            Get
                Return ResourceManager.GetString("khaa", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ,sdap ds, chaoN ¼lq fuoklu Acy iks ogh eaye Qomy vkHkq tSlh&apos;k c;S eksNk yc] eksNk-eksNk yc tSls drBk pfr;kiWs] fQj tSls]= pk&apos;k gS] fujkyk fo&apos; ;kgh] fujk:ikh] fujoP; ,crjqj… [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property krutidevDefaultParagraph() As String
            Get
                Return ResourceManager.GetString("krutidevDefaultParagraph", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to क्ष.
        '''</summary>
        Friend ReadOnly Property ksha() As String
            Get
                Return ResourceManager.GetString("ksha", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to l.
        '''</summary>
        Friend ReadOnly Property l() As String
            Get
                Return ResourceManager.GetString("l", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to lC.
        '''</summary>
        Friend ReadOnly Property lC() As String
            Get
                Return ResourceManager.GetString("lC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property learningPractice() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("learningPractice", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;.
        '''</summary>
        Friend ReadOnly Property leftAngular() As String
            Get
                Return ResourceManager.GetString("leftAngular", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {.
        '''</summary>
        Friend ReadOnly Property leftCurly() As String
            Get
                Return ResourceManager.GetString("leftCurly", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to (.
        '''</summary>
        Friend ReadOnly Property leftParenthesis() As String
            Get
                Return ResourceManager.GetString("leftParenthesis", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [.
        '''</summary>
        Friend ReadOnly Property leftSquare() As String
            Get
                Return ResourceManager.GetString("leftSquare", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liveTest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liveTest", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to m.
        '''</summary>
        Friend ReadOnly Property m() As String
            Get
                Return ResourceManager.GetString("m", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ‌‌‌.
        '''</summary>
        Friend ReadOnly Property mangalSpace() As String
            Get
                Return ResourceManager.GetString("mangalSpace", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to mC.
        '''</summary>
        Friend ReadOnly Property mC() As String
            Get
                Return ResourceManager.GetString("mC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to …...
        '''</summary>
        Friend ReadOnly Property mobile() As String
            Get
                Return ResourceManager.GetString("mobile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MP_Highcourt_JJA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MP Highcourt JJA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MP_Highcourt_logo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MP Highcourt logo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MP_Highcourt_logo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MP Highcourt logo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mpPolice() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mpPolice", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property multiple_pdf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("multiple_pdf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property multiple_pdf1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("multiple_pdf1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property multiplePdfOriginal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("multiplePdfOriginal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mute() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mute", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to n.
        '''</summary>
        Friend ReadOnly Property n() As String
            Get
                Return ResourceManager.GetString("n", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to nC.
        '''</summary>
        Friend ReadOnly Property nC() As String
            Get
                Return ResourceManager.GetString("nC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ़.
        '''</summary>
        Friend ReadOnly Property NeecheBindi() As String
            Get
                Return ResourceManager.GetString("NeecheBindi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property night_mode() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("night-mode", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to nine.
        '''</summary>
        Friend ReadOnly Property nine() As String
            Get
                Return ResourceManager.GetString("nine", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to رEu.
        '''</summary>
        Friend ReadOnly Property noOfKeyPattern() As String
            Get
                Return ResourceManager.GetString("noOfKeyPattern", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to o.
        '''</summary>
        Friend ReadOnly Property o() As String
            Get
                Return ResourceManager.GetString("o", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to oC.
        '''</summary>
        Friend ReadOnly Property oC() As String
            Get
                Return ResourceManager.GetString("oC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to one.
        '''</summary>
        Friend ReadOnly Property one() As String
            Get
                Return ResourceManager.GetString("one", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ू.
        '''</summary>
        Friend ReadOnly Property ooMatra() As String
            Get
                Return ResourceManager.GetString("ooMatra", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ऊ ू.
        '''</summary>
        Friend ReadOnly Property ooo() As String
            Get
                Return ResourceManager.GetString("ooo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to p.
        '''</summary>
        Friend ReadOnly Property p() As String
            Get
                Return ResourceManager.GetString("p", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to pC.
        '''</summary>
        Friend ReadOnly Property pC() As String
            Get
                Return ResourceManager.GetString("pC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pdf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to %.
        '''</summary>
        Friend ReadOnly Property percentage() As String
            Get
                Return ResourceManager.GetString("percentage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to +.
        '''</summary>
        Friend ReadOnly Property plus() As String
            Get
                Return ResourceManager.GetString("plus", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property point() As String
            Get
                Return ResourceManager.GetString("point", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property printMode() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printMode", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to q.
        '''</summary>
        Friend ReadOnly Property q() As String
            Get
                Return ResourceManager.GetString("q", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to qC.
        '''</summary>
        Friend ReadOnly Property qC() As String
            Get
                Return ResourceManager.GetString("qC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qr_code_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qr_code_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qr_code_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qr_code_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qr_code_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qr_code_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ?.
        '''</summary>
        Friend ReadOnly Property questionMark() As String
            Get
                Return ResourceManager.GetString("questionMark", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to r.
        '''</summary>
        Friend ReadOnly Property r() As String
            Get
                Return ResourceManager.GetString("r", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to rC.
        '''</summary>
        Friend ReadOnly Property rC() As String
            Get
                Return ResourceManager.GetString("rC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Krati Devi 010 Unicode Kruti Dev 240 Remington/ Powerkey कॉफ़ी का कप लाया … [rest of string was truncated]&quot;.
        '''</summary>
        Friend ReadOnly Property remingtonDefaultParagraph() As String
            Get
                Return ResourceManager.GetString("remingtonDefaultParagraph", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &gt;.
        '''</summary>
        Friend ReadOnly Property rightAngular() As String
            Get
                Return ResourceManager.GetString("rightAngular", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to }.
        '''</summary>
        Friend ReadOnly Property rightCurly() As String
            Get
                Return ResourceManager.GetString("rightCurly", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ).
        '''</summary>
        Friend ReadOnly Property rightParenthesis() As String
            Get
                Return ResourceManager.GetString("rightParenthesis", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ].
        '''</summary>
        Friend ReadOnly Property rightSquare() As String
            Get
                Return ResourceManager.GetString("rightSquare", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RRB_NTPC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RRB NTPC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to s.
        '''</summary>
        Friend ReadOnly Property s() As String
            Get
                Return ResourceManager.GetString("s", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to sC.
        '''</summary>
        Friend ReadOnly Property sC() As String
            Get
                Return ResourceManager.GetString("sC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ;.
        '''</summary>
        Friend ReadOnly Property semicolon() As String
            Get
                Return ResourceManager.GetString("semicolon", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to seven.
        '''</summary>
        Friend ReadOnly Property seven() As String
            Get
                Return ResourceManager.GetString("seven", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to श.
        '''</summary>
        Friend ReadOnly Property sha() As String
            Get
                Return ResourceManager.GetString("sha", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property simpleAllInOne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("simpleAllInOne", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &apos;.
        '''</summary>
        Friend ReadOnly Property singlequote() As String
            Get
                Return ResourceManager.GetString("singlequote", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to six.
        '''</summary>
        Friend ReadOnly Property six() As String
            Get
                Return ResourceManager.GetString("six", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SSC_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SSC icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to *.
        '''</summary>
        Friend ReadOnly Property star() As String
            Get
                Return ResourceManager.GetString("star", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to String1.
        '''</summary>
        Friend ReadOnly Property String1() As String
            Get
                Return ResourceManager.GetString("String1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to t.
        '''</summary>
        Friend ReadOnly Property t() As String
            Get
                Return ResourceManager.GetString("t", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to tC.
        '''</summary>
        Friend ReadOnly Property tC() As String
            Get
                Return ResourceManager.GetString("tC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to थ.
        '''</summary>
        Friend ReadOnly Property tha() As String
            Get
                Return ResourceManager.GetString("tha", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to three.
        '''</summary>
        Friend ReadOnly Property three() As String
            Get
                Return ResourceManager.GetString("three", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ~.
        '''</summary>
        Friend ReadOnly Property tilde() As String
            Get
                Return ResourceManager.GetString("tilde", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to two.
        '''</summary>
        Friend ReadOnly Property two() As String
            Get
                Return ResourceManager.GetString("two", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to u.
        '''</summary>
        Friend ReadOnly Property u() As String
            Get
                Return ResourceManager.GetString("u", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to uC.
        '''</summary>
        Friend ReadOnly Property uC() As String
            Get
                Return ResourceManager.GetString("uC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to _.
        '''</summary>
        Friend ReadOnly Property underscore() As String
            Get
                Return ResourceManager.GetString("underscore", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uppcl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uppcl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uppolice() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uppolice", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property upsssc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("upsssc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to v.
        '''</summary>
        Friend ReadOnly Property v() As String
            Get
                Return ResourceManager.GetString("v", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to vC.
        '''</summary>
        Friend ReadOnly Property vC() As String
            Get
                Return ResourceManager.GetString("vC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ।.
        '''</summary>
        Friend ReadOnly Property verticalLine() As String
            Get
                Return ResourceManager.GetString("verticalLine", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property volume_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("volume-up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to w.
        '''</summary>
        Friend ReadOnly Property w() As String
            Get
                Return ResourceManager.GetString("w", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to wC.
        '''</summary>
        Friend ReadOnly Property wC() As String
            Get
                Return ResourceManager.GetString("wC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to x.
        '''</summary>
        Friend ReadOnly Property x() As String
            Get
                Return ResourceManager.GetString("x", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to xC.
        '''</summary>
        Friend ReadOnly Property xC() As String
            Get
                Return ResourceManager.GetString("xC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to y.
        '''</summary>
        Friend ReadOnly Property y() As String
            Get
                Return ResourceManager.GetString("y", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to yC.
        '''</summary>
        Friend ReadOnly Property yC() As String
            Get
                Return ResourceManager.GetString("yC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to z.
        '''</summary>
        Friend ReadOnly Property z() As String
            Get
                Return ResourceManager.GetString("z", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to zC.
        '''</summary>
        Friend ReadOnly Property zC() As String
            Get
                Return ResourceManager.GetString("zC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to zero.
        '''</summary>
        Friend ReadOnly Property zero() As String
            Get
                Return ResourceManager.GetString("zero", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
