Partial Class Form2
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Panel1.Controls.Add(Me.L111)
        Me.Panel1.Controls.Add(Me.L110)
        Me.Panel1.Controls.Add(Me.L109)
        Me.Panel1.Controls.Add(Me.L108)
        Me.Panel1.Controls.Add(Me.Label209)
        Me.Panel1.Controls.Add(Me.Label210)
        Me.Panel1.Controls.Add(Me.Label211)
        Me.Panel1.Controls.Add(Me.Label212)
        Me.Panel1.Controls.Add(Me.L107)
        Me.Panel1.Controls.Add(Me.Label214)
        Me.Panel1.Controls.Add(Me.Label215)
        Me.Panel1.Controls.Add(Me.Label216)
        Me.Panel1.Controls.Add(Me.Label217)
        Me.Panel1.Controls.Add(Me.Label218)
        Me.Panel1.Controls.Add(Me.Label219)
        Me.Panel1.Controls.Add(Me.Label220)
        Me.Panel1.Controls.Add(Me.Label221)
        Me.Panel1.Controls.Add(Me.L106)
        Me.Panel1.Controls.Add(Me.L105)
        Me.Panel1.Controls.Add(Me.L104)
        Me.Panel1.Controls.Add(Me.L103)
        Me.Panel1.Controls.Add(Me.L102)
        Me.Panel1.Controls.Add(Me.L101)
        Me.Panel1.Controls.Add(Me.L100)
        Me.Panel1.Controls.Add(Me.L99)
        Me.Panel1.Controls.Add(Me.L98)
        Me.Panel1.Controls.Add(Me.L97)
        Me.Panel1.Controls.Add(Me.Label233)
        Me.Panel1.Controls.Add(Me.Label234)
        Me.Panel1.Controls.Add(Me.Label235)
        Me.Panel1.Controls.Add(Me.Label236)
        Me.Panel1.Controls.Add(Me.Label238)
        Me.Panel1.Controls.Add(Me.Label239)
        Me.Panel1.Controls.Add(Me.Label240)
        Me.Panel1.Controls.Add(Me.Label241)
        Me.Panel1.Controls.Add(Me.Label242)
        Me.Panel1.Controls.Add(Me.Label245)
        Me.Panel1.Controls.Add(Me.L96)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.L95)
        Me.Panel1.Controls.Add(Me.L94)
        Me.Panel1.Controls.Add(Me.L93)
        Me.Panel1.Controls.Add(Me.L92)
        Me.Panel1.Controls.Add(Me.L91)
        Me.Panel1.Controls.Add(Me.L90)
        Me.Panel1.Controls.Add(Me.L89)
        Me.Panel1.Controls.Add(Me.L88)
        Me.Panel1.Controls.Add(Me.L87)
        Me.Panel1.Controls.Add(Me.L86)
        Me.Panel1.Controls.Add(Me.L85)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.L84)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.L83)
        Me.Panel1.Controls.Add(Me.L82)
        Me.Panel1.Controls.Add(Me.L81)
        Me.Panel1.Controls.Add(Me.L80)
        Me.Panel1.Controls.Add(Me.L79)
        Me.Panel1.Controls.Add(Me.L78)
        Me.Panel1.Controls.Add(Me.L77)
        Me.Panel1.Controls.Add(Me.L76)
        Me.Panel1.Controls.Add(Me.L75)
        Me.Panel1.Controls.Add(Me.L74)
        Me.Panel1.Controls.Add(Me.L73)
        Me.Panel1.Controls.Add(Me.Label87)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.L72)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.Label98)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.L71)
        Me.Panel1.Controls.Add(Me.L70)
        Me.Panel1.Controls.Add(Me.L69)
        Me.Panel1.Controls.Add(Me.L68)
        Me.Panel1.Controls.Add(Me.L67)
        Me.Panel1.Controls.Add(Me.L66)
        Me.Panel1.Controls.Add(Me.L65)
        Me.Panel1.Controls.Add(Me.L64)
        Me.Panel1.Controls.Add(Me.L63)
        Me.Panel1.Controls.Add(Me.L62)
        Me.Panel1.Controls.Add(Me.L61)
        Me.Panel1.Controls.Add(Me.Label111)
        Me.Panel1.Controls.Add(Me.Label112)
        Me.Panel1.Controls.Add(Me.Label113)
        Me.Panel1.Controls.Add(Me.Label114)
        Me.Panel1.Controls.Add(Me.L60)
        Me.Panel1.Controls.Add(Me.Label116)
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Controls.Add(Me.Label118)
        Me.Panel1.Controls.Add(Me.Label119)
        Me.Panel1.Controls.Add(Me.Label120)
        Me.Panel1.Controls.Add(Me.Label121)
        Me.Panel1.Controls.Add(Me.Label122)
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Panel1.Controls.Add(Me.L59)
        Me.Panel1.Controls.Add(Me.L58)
        Me.Panel1.Controls.Add(Me.L57)
        Me.Panel1.Controls.Add(Me.L56)
        Me.Panel1.Controls.Add(Me.L55)
        Me.Panel1.Controls.Add(Me.L54)
        Me.Panel1.Controls.Add(Me.L53)
        Me.Panel1.Controls.Add(Me.L52)
        Me.Panel1.Controls.Add(Me.L51)
        Me.Panel1.Controls.Add(Me.L50)
        Me.Panel1.Controls.Add(Me.Label135)
        Me.Panel1.Controls.Add(Me.Label136)
        Me.Panel1.Controls.Add(Me.Label137)
        Me.Panel1.Controls.Add(Me.Label138)
        Me.Panel1.Controls.Add(Me.Label140)
        Me.Panel1.Controls.Add(Me.Label141)
        Me.Panel1.Controls.Add(Me.Label142)
        Me.Panel1.Controls.Add(Me.Label143)
        Me.Panel1.Controls.Add(Me.Label144)
        Me.Panel1.Controls.Add(Me.Label147)
        Me.Panel1.Controls.Add(Me.L49)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.L48)
        Me.Panel1.Controls.Add(Me.L47)
        Me.Panel1.Controls.Add(Me.L46)
        Me.Panel1.Controls.Add(Me.L45)
        Me.Panel1.Controls.Add(Me.L44)
        Me.Panel1.Controls.Add(Me.L43)
        Me.Panel1.Controls.Add(Me.L42)
        Me.Panel1.Controls.Add(Me.L41)
        Me.Panel1.Controls.Add(Me.L40)
        Me.Panel1.Controls.Add(Me.L39)
        Me.Panel1.Controls.Add(Me.L38)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.L37)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.L36)
        Me.Panel1.Controls.Add(Me.L35)
        Me.Panel1.Controls.Add(Me.L34)
        Me.Panel1.Controls.Add(Me.L33)
        Me.Panel1.Controls.Add(Me.L32)
        Me.Panel1.Controls.Add(Me.L31)
        Me.Panel1.Controls.Add(Me.L30)
        Me.Panel1.Controls.Add(Me.L29)
        Me.Panel1.Controls.Add(Me.L28)
        Me.Panel1.Controls.Add(Me.L27)
        Me.Panel1.Controls.Add(Me.L26)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.L25)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.L24)
        Me.Panel1.Controls.Add(Me.L23)
        Me.Panel1.Controls.Add(Me.L22)
        Me.Panel1.Controls.Add(Me.L21)
        Me.Panel1.Controls.Add(Me.L20)
        Me.Panel1.Controls.Add(Me.L19)
        Me.Panel1.Controls.Add(Me.L18)
        Me.Panel1.Controls.Add(Me.L17)
        Me.Panel1.Controls.Add(Me.L16)
        Me.Panel1.Controls.Add(Me.L15)
        Me.Panel1.Controls.Add(Me.L14)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.L13)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.L12)
        Me.Panel1.Controls.Add(Me.L11)
        Me.Panel1.Controls.Add(Me.L10)
        Me.Panel1.Controls.Add(Me.L9)
        Me.Panel1.Controls.Add(Me.L8)
        Me.Panel1.Controls.Add(Me.L7)
        Me.Panel1.Controls.Add(Me.L6)
        Me.Panel1.Controls.Add(Me.L5)
        Me.Panel1.Controls.Add(Me.L4)
        Me.Panel1.Controls.Add(Me.L2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.L1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.lbl2)
        Me.Panel2.Controls.Add(Me.lbl197)
        Me.Panel2.Controls.Add(Me.lbl196)
        Me.Panel2.Controls.Add(Me.lbl195)
        Me.Panel2.Controls.Add(Me.lbl194)
        Me.Panel2.Controls.Add(Me.lbl193)
        Me.Panel2.Controls.Add(Me.lbl192)
        Me.Panel2.Controls.Add(Me.lbl191)
        Me.Panel2.Controls.Add(Me.lbl190)
        Me.Panel2.Controls.Add(Me.Label287)
        Me.Panel2.Controls.Add(Me.Label288)
        Me.Panel2.Controls.Add(Me.Label289)
        Me.Panel2.Controls.Add(Me.Label290)
        Me.Panel2.Controls.Add(Me.Label291)
        Me.Panel2.Controls.Add(Me.Label292)
        Me.Panel2.Controls.Add(Me.Label293)
        Me.Panel2.Controls.Add(Me.Label294)
        Me.Panel2.Controls.Add(Me.lbl189)
        Me.Panel2.Controls.Add(Me.lbl188)
        Me.Panel2.Controls.Add(Me.lbl187)
        Me.Panel2.Controls.Add(Me.lbl186)
        Me.Panel2.Controls.Add(Me.lbl185)
        Me.Panel2.Controls.Add(Me.Label300)
        Me.Panel2.Controls.Add(Me.Label301)
        Me.Panel2.Controls.Add(Me.Label302)
        Me.Panel2.Controls.Add(Me.lbl184)
        Me.Panel2.Controls.Add(Me.lbl183)
        Me.Panel2.Controls.Add(Me.lbl182)
        Me.Panel2.Controls.Add(Me.lbl181)
        Me.Panel2.Controls.Add(Me.lbl180)
        Me.Panel2.Controls.Add(Me.lbl179)
        Me.Panel2.Controls.Add(Me.lbl178)
        Me.Panel2.Controls.Add(Me.lbl177)
        Me.Panel2.Controls.Add(Me.Label311)
        Me.Panel2.Controls.Add(Me.Label312)
        Me.Panel2.Controls.Add(Me.Label313)
        Me.Panel2.Controls.Add(Me.Label314)
        Me.Panel2.Controls.Add(Me.Label315)
        Me.Panel2.Controls.Add(Me.Label316)
        Me.Panel2.Controls.Add(Me.Label317)
        Me.Panel2.Controls.Add(Me.Label318)
        Me.Panel2.Controls.Add(Me.Label319)
        Me.Panel2.Controls.Add(Me.Label320)
        Me.Panel2.Controls.Add(Me.lbl176)
        Me.Panel2.Controls.Add(Me.lbl175)
        Me.Panel2.Controls.Add(Me.lbl174)
        Me.Panel2.Controls.Add(Me.lbl173)
        Me.Panel2.Controls.Add(Me.lbl172)
        Me.Panel2.Controls.Add(Me.Label326)
        Me.Panel2.Controls.Add(Me.Label327)
        Me.Panel2.Controls.Add(Me.Label328)
        Me.Panel2.Controls.Add(Me.lbl171)
        Me.Panel2.Controls.Add(Me.lbl170)
        Me.Panel2.Controls.Add(Me.lbl169)
        Me.Panel2.Controls.Add(Me.lbl168)
        Me.Panel2.Controls.Add(Me.lbl167)
        Me.Panel2.Controls.Add(Me.lbl166)
        Me.Panel2.Controls.Add(Me.lbl165)
        Me.Panel2.Controls.Add(Me.lbl164)
        Me.Panel2.Controls.Add(Me.Label337)
        Me.Panel2.Controls.Add(Me.Label338)
        Me.Panel2.Controls.Add(Me.Label339)
        Me.Panel2.Controls.Add(Me.Label340)
        Me.Panel2.Controls.Add(Me.Label341)
        Me.Panel2.Controls.Add(Me.Label342)
        Me.Panel2.Controls.Add(Me.Label343)
        Me.Panel2.Controls.Add(Me.Label344)
        Me.Panel2.Controls.Add(Me.Label345)
        Me.Panel2.Controls.Add(Me.Label346)
        Me.Panel2.Controls.Add(Me.lbl163)
        Me.Panel2.Controls.Add(Me.lbl162)
        Me.Panel2.Controls.Add(Me.lbl161)
        Me.Panel2.Controls.Add(Me.lbl160)
        Me.Panel2.Controls.Add(Me.lbl159)
        Me.Panel2.Controls.Add(Me.Label352)
        Me.Panel2.Controls.Add(Me.Label353)
        Me.Panel2.Controls.Add(Me.Label354)
        Me.Panel2.Controls.Add(Me.Label355)
        Me.Panel2.Controls.Add(Me.Label356)
        Me.Panel2.Controls.Add(Me.lbl158)
        Me.Panel2.Controls.Add(Me.Label358)
        Me.Panel2.Controls.Add(Me.lbl157)
        Me.Panel2.Controls.Add(Me.lbl156)
        Me.Panel2.Controls.Add(Me.lbl155)
        Me.Panel2.Controls.Add(Me.Label362)
        Me.Panel2.Controls.Add(Me.Label363)
        Me.Panel2.Controls.Add(Me.Label364)
        Me.Panel2.Controls.Add(Me.lbl154)
        Me.Panel2.Controls.Add(Me.Label366)
        Me.Panel2.Controls.Add(Me.lbl153)
        Me.Panel2.Controls.Add(Me.lbl152)
        Me.Panel2.Controls.Add(Me.lbl151)
        Me.Panel2.Controls.Add(Me.lbl198)
        Me.Panel2.Controls.Add(Me.lbl150)
        Me.Panel2.Controls.Add(Me.Label372)
        Me.Panel2.Controls.Add(Me.Label373)
        Me.Panel2.Controls.Add(Me.Label374)
        Me.Panel2.Controls.Add(Me.Label375)
        Me.Panel2.Controls.Add(Me.Label376)
        Me.Panel2.Controls.Add(Me.lbl149)
        Me.Panel2.Controls.Add(Me.Label378)
        Me.Panel2.Controls.Add(Me.lbl148)
        Me.Panel2.Controls.Add(Me.lbl147)
        Me.Panel2.Controls.Add(Me.lbl146)
        Me.Panel2.Controls.Add(Me.Label382)
        Me.Panel2.Controls.Add(Me.Label383)
        Me.Panel2.Controls.Add(Me.Label384)
        Me.Panel2.Controls.Add(Me.lbl145)
        Me.Panel2.Controls.Add(Me.Label386)
        Me.Panel2.Controls.Add(Me.lbl144)
        Me.Panel2.Controls.Add(Me.lbl143)
        Me.Panel2.Controls.Add(Me.lbl142)
        Me.Panel2.Controls.Add(Me.lbl141)
        Me.Panel2.Controls.Add(Me.lbl140)
        Me.Panel2.Controls.Add(Me.Label392)
        Me.Panel2.Controls.Add(Me.Label393)
        Me.Panel2.Controls.Add(Me.Label394)
        Me.Panel2.Controls.Add(Me.Label395)
        Me.Panel2.Controls.Add(Me.Label396)
        Me.Panel2.Controls.Add(Me.lbl139)
        Me.Panel2.Controls.Add(Me.Label398)
        Me.Panel2.Controls.Add(Me.lbl138)
        Me.Panel2.Controls.Add(Me.lbl137)
        Me.Panel2.Controls.Add(Me.lbl136)
        Me.Panel2.Controls.Add(Me.Label402)
        Me.Panel2.Controls.Add(Me.Label403)
        Me.Panel2.Controls.Add(Me.Label404)
        Me.Panel2.Controls.Add(Me.lbl135)
        Me.Panel2.Controls.Add(Me.lbl134)
        Me.Panel2.Controls.Add(Me.lbl133)
        Me.Panel2.Controls.Add(Me.lbl132)
        Me.Panel2.Controls.Add(Me.lbl131)
        Me.Panel2.Controls.Add(Me.Label410)
        Me.Panel2.Controls.Add(Me.Label411)
        Me.Panel2.Controls.Add(Me.Label412)
        Me.Panel2.Controls.Add(Me.Label413)
        Me.Panel2.Controls.Add(Me.Label414)
        Me.Panel2.Controls.Add(Me.lbl130)
        Me.Panel2.Controls.Add(Me.Label416)
        Me.Panel2.Controls.Add(Me.lbl129)
        Me.Panel2.Controls.Add(Me.lbl128)
        Me.Panel2.Controls.Add(Me.lbl127)
        Me.Panel2.Controls.Add(Me.lbl126)
        Me.Panel2.Controls.Add(Me.lbl125)
        Me.Panel2.Controls.Add(Me.Label422)
        Me.Panel2.Controls.Add(Me.Label423)
        Me.Panel2.Controls.Add(Me.Label424)
        Me.Panel2.Controls.Add(Me.Label425)
        Me.Panel2.Controls.Add(Me.Label426)
        Me.Panel2.Controls.Add(Me.lbl124)
        Me.Panel2.Controls.Add(Me.Label428)
        Me.Panel2.Controls.Add(Me.lbl123)
        Me.Panel2.Controls.Add(Me.lbl122)
        Me.Panel2.Controls.Add(Me.lbl121)
        Me.Panel2.Controls.Add(Me.lbl120)
        Me.Panel2.Controls.Add(Me.lbl119)
        Me.Panel2.Controls.Add(Me.Label434)
        Me.Panel2.Controls.Add(Me.Label435)
        Me.Panel2.Controls.Add(Me.Label436)
        Me.Panel2.Controls.Add(Me.Label437)
        Me.Panel2.Controls.Add(Me.Label438)
        Me.Panel2.Controls.Add(Me.lbl118)
        Me.Panel2.Controls.Add(Me.Label440)
        Me.Panel2.Controls.Add(Me.lbl117)
        Me.Panel2.Controls.Add(Me.lbl116)
        Me.Panel2.Controls.Add(Me.lbl115)
        Me.Panel2.Controls.Add(Me.lbl114)
        Me.Panel2.Controls.Add(Me.lbl113)
        Me.Panel2.Controls.Add(Me.Label446)
        Me.Panel2.Controls.Add(Me.Label447)
        Me.Panel2.Controls.Add(Me.Label448)
        Me.Panel2.Controls.Add(Me.Label449)
        Me.Panel2.Controls.Add(Me.Label450)
        Me.Panel2.Controls.Add(Me.lbl112)
        Me.Panel2.Controls.Add(Me.Label452)
        Me.Panel2.Controls.Add(Me.lbl111)
        Me.Panel2.Controls.Add(Me.lbl110)
        Me.Panel2.Controls.Add(Me.lbl109)
        Me.Panel2.Controls.Add(Me.lbl108)
        Me.Panel2.Controls.Add(Me.lbl107)
        Me.Panel2.Controls.Add(Me.Label458)
        Me.Panel2.Controls.Add(Me.Label459)
        Me.Panel2.Controls.Add(Me.Label460)
        Me.Panel2.Controls.Add(Me.Label461)
        Me.Panel2.Controls.Add(Me.Label462)
        Me.Panel2.Controls.Add(Me.lbl106)
        Me.Panel2.Controls.Add(Me.Label464)
        Me.Panel2.Controls.Add(Me.lbl105)
        Me.Panel2.Controls.Add(Me.lbl104)
        Me.Panel2.Controls.Add(Me.lbl103)
        Me.Panel2.Controls.Add(Me.lbl102)
        Me.Panel2.Controls.Add(Me.lbl101)
        Me.Panel2.Controls.Add(Me.Label470)
        Me.Panel2.Controls.Add(Me.Label471)
        Me.Panel2.Controls.Add(Me.Label472)
        Me.Panel2.Controls.Add(Me.Label473)
        Me.Panel2.Controls.Add(Me.Label474)
        Me.Panel2.Controls.Add(Me.lbl100)
        Me.Panel2.Controls.Add(Me.Label476)
        Me.Panel2.Controls.Add(Me.lbl99)
        Me.Panel2.Controls.Add(Me.lbl98)
        Me.Panel2.Controls.Add(Me.lbl97)
        Me.Panel2.Controls.Add(Me.lbl96)
        Me.Panel2.Controls.Add(Me.lbl95)
        Me.Panel2.Controls.Add(Me.lbl94)
        Me.Panel2.Controls.Add(Me.lbl93)
        Me.Panel2.Controls.Add(Me.lbl92)
        Me.Panel2.Controls.Add(Me.Label271)
        Me.Panel2.Controls.Add(Me.Label272)
        Me.Panel2.Controls.Add(Me.Label273)
        Me.Panel2.Controls.Add(Me.Label274)
        Me.Panel2.Controls.Add(Me.Label275)
        Me.Panel2.Controls.Add(Me.Label276)
        Me.Panel2.Controls.Add(Me.Label277)
        Me.Panel2.Controls.Add(Me.Label278)
        Me.Panel2.Controls.Add(Me.lbl91)
        Me.Panel2.Controls.Add(Me.lbl90)
        Me.Panel2.Controls.Add(Me.lbl89)
        Me.Panel2.Controls.Add(Me.lbl88)
        Me.Panel2.Controls.Add(Me.lbl87)
        Me.Panel2.Controls.Add(Me.Label232)
        Me.Panel2.Controls.Add(Me.Label237)
        Me.Panel2.Controls.Add(Me.Label243)
        Me.Panel2.Controls.Add(Me.lbl86)
        Me.Panel2.Controls.Add(Me.lbl85)
        Me.Panel2.Controls.Add(Me.lbl84)
        Me.Panel2.Controls.Add(Me.lbl83)
        Me.Panel2.Controls.Add(Me.lbl82)
        Me.Panel2.Controls.Add(Me.lbl81)
        Me.Panel2.Controls.Add(Me.lbl80)
        Me.Panel2.Controls.Add(Me.lbl79)
        Me.Panel2.Controls.Add(Me.Label253)
        Me.Panel2.Controls.Add(Me.Label254)
        Me.Panel2.Controls.Add(Me.Label255)
        Me.Panel2.Controls.Add(Me.Label256)
        Me.Panel2.Controls.Add(Me.Label257)
        Me.Panel2.Controls.Add(Me.Label258)
        Me.Panel2.Controls.Add(Me.Label259)
        Me.Panel2.Controls.Add(Me.Label260)
        Me.Panel2.Controls.Add(Me.Label261)
        Me.Panel2.Controls.Add(Me.Label262)
        Me.Panel2.Controls.Add(Me.lbl78)
        Me.Panel2.Controls.Add(Me.lbl77)
        Me.Panel2.Controls.Add(Me.lbl76)
        Me.Panel2.Controls.Add(Me.lbl75)
        Me.Panel2.Controls.Add(Me.lbl74)
        Me.Panel2.Controls.Add(Me.Label148)
        Me.Panel2.Controls.Add(Me.Label151)
        Me.Panel2.Controls.Add(Me.Label152)
        Me.Panel2.Controls.Add(Me.lbl73)
        Me.Panel2.Controls.Add(Me.lbl72)
        Me.Panel2.Controls.Add(Me.lbl71)
        Me.Panel2.Controls.Add(Me.lbl70)
        Me.Panel2.Controls.Add(Me.lbl69)
        Me.Panel2.Controls.Add(Me.lbl68)
        Me.Panel2.Controls.Add(Me.lbl67)
        Me.Panel2.Controls.Add(Me.lbl66)
        Me.Panel2.Controls.Add(Me.Label201)
        Me.Panel2.Controls.Add(Me.Label202)
        Me.Panel2.Controls.Add(Me.Label203)
        Me.Panel2.Controls.Add(Me.Label207)
        Me.Panel2.Controls.Add(Me.Label213)
        Me.Panel2.Controls.Add(Me.Label222)
        Me.Panel2.Controls.Add(Me.Label223)
        Me.Panel2.Controls.Add(Me.Label224)
        Me.Panel2.Controls.Add(Me.Label225)
        Me.Panel2.Controls.Add(Me.Label226)
        Me.Panel2.Controls.Add(Me.lbl65)
        Me.Panel2.Controls.Add(Me.lbl64)
        Me.Panel2.Controls.Add(Me.lbl63)
        Me.Panel2.Controls.Add(Me.lbl62)
        Me.Panel2.Controls.Add(Me.lbl61)
        Me.Panel2.Controls.Add(Me.Label182)
        Me.Panel2.Controls.Add(Me.Label183)
        Me.Panel2.Controls.Add(Me.Label184)
        Me.Panel2.Controls.Add(Me.Label189)
        Me.Panel2.Controls.Add(Me.Label198)
        Me.Panel2.Controls.Add(Me.lbl60)
        Me.Panel2.Controls.Add(Me.Label200)
        Me.Panel2.Controls.Add(Me.lbl59)
        Me.Panel2.Controls.Add(Me.lbl58)
        Me.Panel2.Controls.Add(Me.lbl57)
        Me.Panel2.Controls.Add(Me.Label204)
        Me.Panel2.Controls.Add(Me.Label205)
        Me.Panel2.Controls.Add(Me.Label206)
        Me.Panel2.Controls.Add(Me.lbl56)
        Me.Panel2.Controls.Add(Me.Label208)
        Me.Panel2.Controls.Add(Me.lbl55)
        Me.Panel2.Controls.Add(Me.lbl54)
        Me.Panel2.Controls.Add(Me.lbl53)
        Me.Panel2.Controls.Add(Me.lbl52)
        Me.Panel2.Controls.Add(Me.lbl51)
        Me.Panel2.Controls.Add(Me.Label105)
        Me.Panel2.Controls.Add(Me.Label125)
        Me.Panel2.Controls.Add(Me.Label126)
        Me.Panel2.Controls.Add(Me.Label127)
        Me.Panel2.Controls.Add(Me.Label146)
        Me.Panel2.Controls.Add(Me.lbl50)
        Me.Panel2.Controls.Add(Me.Label150)
        Me.Panel2.Controls.Add(Me.lbl49)
        Me.Panel2.Controls.Add(Me.lbl48)
        Me.Panel2.Controls.Add(Me.lbl47)
        Me.Panel2.Controls.Add(Me.Label160)
        Me.Panel2.Controls.Add(Me.Label165)
        Me.Panel2.Controls.Add(Me.Label174)
        Me.Panel2.Controls.Add(Me.lbl46)
        Me.Panel2.Controls.Add(Me.Label176)
        Me.Panel2.Controls.Add(Me.lbl45)
        Me.Panel2.Controls.Add(Me.lbl44)
        Me.Panel2.Controls.Add(Me.lbl43)
        Me.Panel2.Controls.Add(Me.lbl42)
        Me.Panel2.Controls.Add(Me.lbl41)
        Me.Panel2.Controls.Add(Me.Label91)
        Me.Panel2.Controls.Add(Me.Label101)
        Me.Panel2.Controls.Add(Me.Label102)
        Me.Panel2.Controls.Add(Me.Label103)
        Me.Panel2.Controls.Add(Me.Label104)
        Me.Panel2.Controls.Add(Me.lbl40)
        Me.Panel2.Controls.Add(Me.Label115)
        Me.Panel2.Controls.Add(Me.lbl39)
        Me.Panel2.Controls.Add(Me.lbl38)
        Me.Panel2.Controls.Add(Me.lbl37)
        Me.Panel2.Controls.Add(Me.Label128)
        Me.Panel2.Controls.Add(Me.Label129)
        Me.Panel2.Controls.Add(Me.Label139)
        Me.Panel2.Controls.Add(Me.lbl36)
        Me.Panel2.Controls.Add(Me.lbl35)
        Me.Panel2.Controls.Add(Me.lbl34)
        Me.Panel2.Controls.Add(Me.lbl33)
        Me.Panel2.Controls.Add(Me.lbl32)
        Me.Panel2.Controls.Add(Me.Label130)
        Me.Panel2.Controls.Add(Me.Label131)
        Me.Panel2.Controls.Add(Me.Label132)
        Me.Panel2.Controls.Add(Me.Label133)
        Me.Panel2.Controls.Add(Me.Label134)
        Me.Panel2.Controls.Add(Me.lbl31)
        Me.Panel2.Controls.Add(Me.Label145)
        Me.Panel2.Controls.Add(Me.lbl30)
        Me.Panel2.Controls.Add(Me.lbl29)
        Me.Panel2.Controls.Add(Me.lbl28)
        Me.Panel2.Controls.Add(Me.lbl27)
        Me.Panel2.Controls.Add(Me.lbl26)
        Me.Panel2.Controls.Add(Me.Label153)
        Me.Panel2.Controls.Add(Me.Label154)
        Me.Panel2.Controls.Add(Me.Label155)
        Me.Panel2.Controls.Add(Me.Label156)
        Me.Panel2.Controls.Add(Me.Label157)
        Me.Panel2.Controls.Add(Me.lbl25)
        Me.Panel2.Controls.Add(Me.Label159)
        Me.Panel2.Controls.Add(Me.lbl24)
        Me.Panel2.Controls.Add(Me.lbl23)
        Me.Panel2.Controls.Add(Me.lbl22)
        Me.Panel2.Controls.Add(Me.lbl21)
        Me.Panel2.Controls.Add(Me.lbl20)
        Me.Panel2.Controls.Add(Me.Label81)
        Me.Panel2.Controls.Add(Me.Label83)
        Me.Panel2.Controls.Add(Me.Label84)
        Me.Panel2.Controls.Add(Me.Label85)
        Me.Panel2.Controls.Add(Me.Label86)
        Me.Panel2.Controls.Add(Me.lbl19)
        Me.Panel2.Controls.Add(Me.Label100)
        Me.Panel2.Controls.Add(Me.lbl18)
        Me.Panel2.Controls.Add(Me.lbl17)
        Me.Panel2.Controls.Add(Me.lbl16)
        Me.Panel2.Controls.Add(Me.lbl15)
        Me.Panel2.Controls.Add(Me.lbl14)
        Me.Panel2.Controls.Add(Me.Label106)
        Me.Panel2.Controls.Add(Me.Label107)
        Me.Panel2.Controls.Add(Me.Label108)
        Me.Panel2.Controls.Add(Me.Label109)
        Me.Panel2.Controls.Add(Me.Label110)
        Me.Panel2.Controls.Add(Me.lbl13)
        Me.Panel2.Controls.Add(Me.Label124)
        Me.Panel2.Controls.Add(Me.lbl12)
        Me.Panel2.Controls.Add(Me.lbl11)
        Me.Panel2.Controls.Add(Me.lbl10)
        Me.Panel2.Controls.Add(Me.lbl9)
        Me.Panel2.Controls.Add(Me.lbl8)
        Me.Panel2.Controls.Add(Me.Label76)
        Me.Panel2.Controls.Add(Me.Label77)
        Me.Panel2.Controls.Add(Me.Label78)
        Me.Panel2.Controls.Add(Me.Label79)
        Me.Panel2.Controls.Add(Me.Label80)
        Me.Panel2.Controls.Add(Me.lbl7)
        Me.Panel2.Controls.Add(Me.Label82)
        Me.Panel2.Controls.Add(Me.lbl6)
        Me.Panel2.Controls.Add(Me.lbl5)
        Me.Panel2.Controls.Add(Me.lbl4)
        Me.Panel2.Controls.Add(Me.lbl3)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.lbl1)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Name = "Panel2"
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl2, "lbl2")
        Me.lbl2.ForeColor = System.Drawing.Color.Maroon
        Me.lbl2.Name = "lbl2"
        '
        'lbl197
        '
        Me.lbl197.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl197, "lbl197")
        Me.lbl197.ForeColor = System.Drawing.Color.Maroon
        Me.lbl197.Name = "lbl197"
        '
        'lbl196
        '
        Me.lbl196.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl196, "lbl196")
        Me.lbl196.ForeColor = System.Drawing.Color.Maroon
        Me.lbl196.Name = "lbl196"
        '
        'lbl195
        '
        Me.lbl195.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl195, "lbl195")
        Me.lbl195.ForeColor = System.Drawing.Color.Maroon
        Me.lbl195.Name = "lbl195"
        '
        'lbl194
        '
        Me.lbl194.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl194, "lbl194")
        Me.lbl194.ForeColor = System.Drawing.Color.Maroon
        Me.lbl194.Name = "lbl194"
        '
        'lbl193
        '
        Me.lbl193.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl193, "lbl193")
        Me.lbl193.ForeColor = System.Drawing.Color.Maroon
        Me.lbl193.Name = "lbl193"
        '
        'lbl192
        '
        Me.lbl192.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl192, "lbl192")
        Me.lbl192.ForeColor = System.Drawing.Color.Maroon
        Me.lbl192.Name = "lbl192"
        '
        'lbl191
        '
        Me.lbl191.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl191, "lbl191")
        Me.lbl191.ForeColor = System.Drawing.Color.Maroon
        Me.lbl191.Name = "lbl191"
        '
        'lbl190
        '
        Me.lbl190.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl190, "lbl190")
        Me.lbl190.ForeColor = System.Drawing.Color.Maroon
        Me.lbl190.Name = "lbl190"
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Gainsboro
        Me.Label287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label287, "Label287")
        Me.Label287.ForeColor = System.Drawing.Color.Black
        Me.Label287.Name = "Label287"
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.Gainsboro
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label288, "Label288")
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.Name = "Label288"
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.Gainsboro
        Me.Label289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label289, "Label289")
        Me.Label289.ForeColor = System.Drawing.Color.Black
        Me.Label289.Name = "Label289"
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.Gainsboro
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label290, "Label290")
        Me.Label290.ForeColor = System.Drawing.Color.Black
        Me.Label290.Name = "Label290"
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Gainsboro
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label291, "Label291")
        Me.Label291.ForeColor = System.Drawing.Color.Black
        Me.Label291.Name = "Label291"
        '
        'Label292
        '
        Me.Label292.BackColor = System.Drawing.Color.Gainsboro
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label292, "Label292")
        Me.Label292.ForeColor = System.Drawing.Color.Black
        Me.Label292.Name = "Label292"
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.Gainsboro
        Me.Label293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label293, "Label293")
        Me.Label293.ForeColor = System.Drawing.Color.Black
        Me.Label293.Name = "Label293"
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Gainsboro
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label294, "Label294")
        Me.Label294.ForeColor = System.Drawing.Color.Black
        Me.Label294.Name = "Label294"
        '
        'lbl189
        '
        Me.lbl189.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl189, "lbl189")
        Me.lbl189.ForeColor = System.Drawing.Color.Maroon
        Me.lbl189.Name = "lbl189"
        '
        'lbl188
        '
        Me.lbl188.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl188, "lbl188")
        Me.lbl188.ForeColor = System.Drawing.Color.Maroon
        Me.lbl188.Name = "lbl188"
        '
        'lbl187
        '
        Me.lbl187.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl187, "lbl187")
        Me.lbl187.ForeColor = System.Drawing.Color.Maroon
        Me.lbl187.Name = "lbl187"
        '
        'lbl186
        '
        Me.lbl186.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl186, "lbl186")
        Me.lbl186.ForeColor = System.Drawing.Color.Maroon
        Me.lbl186.Name = "lbl186"
        '
        'lbl185
        '
        Me.lbl185.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl185, "lbl185")
        Me.lbl185.ForeColor = System.Drawing.Color.Maroon
        Me.lbl185.Name = "lbl185"
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.Gainsboro
        Me.Label300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label300, "Label300")
        Me.Label300.ForeColor = System.Drawing.Color.Black
        Me.Label300.Name = "Label300"
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.Gainsboro
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label301, "Label301")
        Me.Label301.ForeColor = System.Drawing.Color.Black
        Me.Label301.Name = "Label301"
        '
        'Label302
        '
        Me.Label302.BackColor = System.Drawing.Color.Gainsboro
        Me.Label302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.ForeColor = System.Drawing.Color.Black
        Me.Label302.Name = "Label302"
        '
        'lbl184
        '
        Me.lbl184.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl184, "lbl184")
        Me.lbl184.ForeColor = System.Drawing.Color.Maroon
        Me.lbl184.Name = "lbl184"
        '
        'lbl183
        '
        Me.lbl183.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl183, "lbl183")
        Me.lbl183.ForeColor = System.Drawing.Color.Maroon
        Me.lbl183.Name = "lbl183"
        '
        'lbl182
        '
        Me.lbl182.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl182, "lbl182")
        Me.lbl182.ForeColor = System.Drawing.Color.Maroon
        Me.lbl182.Name = "lbl182"
        '
        'lbl181
        '
        Me.lbl181.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl181, "lbl181")
        Me.lbl181.ForeColor = System.Drawing.Color.Maroon
        Me.lbl181.Name = "lbl181"
        '
        'lbl180
        '
        Me.lbl180.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl180, "lbl180")
        Me.lbl180.ForeColor = System.Drawing.Color.Maroon
        Me.lbl180.Name = "lbl180"
        '
        'lbl179
        '
        Me.lbl179.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl179, "lbl179")
        Me.lbl179.ForeColor = System.Drawing.Color.Maroon
        Me.lbl179.Name = "lbl179"
        '
        'lbl178
        '
        Me.lbl178.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl178, "lbl178")
        Me.lbl178.ForeColor = System.Drawing.Color.Maroon
        Me.lbl178.Name = "lbl178"
        '
        'lbl177
        '
        Me.lbl177.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl177, "lbl177")
        Me.lbl177.ForeColor = System.Drawing.Color.Maroon
        Me.lbl177.Name = "lbl177"
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.Gainsboro
        Me.Label311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label311, "Label311")
        Me.Label311.ForeColor = System.Drawing.Color.Black
        Me.Label311.Name = "Label311"
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.Gainsboro
        Me.Label312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label312, "Label312")
        Me.Label312.ForeColor = System.Drawing.Color.Black
        Me.Label312.Name = "Label312"
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.Gainsboro
        Me.Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label313, "Label313")
        Me.Label313.ForeColor = System.Drawing.Color.Black
        Me.Label313.Name = "Label313"
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.Gainsboro
        Me.Label314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.ForeColor = System.Drawing.Color.Black
        Me.Label314.Name = "Label314"
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.Gainsboro
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label315, "Label315")
        Me.Label315.ForeColor = System.Drawing.Color.Black
        Me.Label315.Name = "Label315"
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.Gainsboro
        Me.Label316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.ForeColor = System.Drawing.Color.Black
        Me.Label316.Name = "Label316"
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.Gainsboro
        Me.Label317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label317, "Label317")
        Me.Label317.ForeColor = System.Drawing.Color.Black
        Me.Label317.Name = "Label317"
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Gainsboro
        Me.Label318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.ForeColor = System.Drawing.Color.Black
        Me.Label318.Name = "Label318"
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.Gainsboro
        Me.Label319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.ForeColor = System.Drawing.Color.Black
        Me.Label319.Name = "Label319"
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.Color.Gainsboro
        Me.Label320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label320, "Label320")
        Me.Label320.ForeColor = System.Drawing.Color.Black
        Me.Label320.Name = "Label320"
        '
        'lbl176
        '
        Me.lbl176.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl176, "lbl176")
        Me.lbl176.ForeColor = System.Drawing.Color.Maroon
        Me.lbl176.Name = "lbl176"
        '
        'lbl175
        '
        Me.lbl175.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl175, "lbl175")
        Me.lbl175.ForeColor = System.Drawing.Color.Maroon
        Me.lbl175.Name = "lbl175"
        '
        'lbl174
        '
        Me.lbl174.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl174, "lbl174")
        Me.lbl174.ForeColor = System.Drawing.Color.Maroon
        Me.lbl174.Name = "lbl174"
        '
        'lbl173
        '
        Me.lbl173.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl173, "lbl173")
        Me.lbl173.ForeColor = System.Drawing.Color.Maroon
        Me.lbl173.Name = "lbl173"
        '
        'lbl172
        '
        Me.lbl172.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl172, "lbl172")
        Me.lbl172.ForeColor = System.Drawing.Color.Maroon
        Me.lbl172.Name = "lbl172"
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.Gainsboro
        Me.Label326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.ForeColor = System.Drawing.Color.Black
        Me.Label326.Name = "Label326"
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.Gainsboro
        Me.Label327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label327, "Label327")
        Me.Label327.ForeColor = System.Drawing.Color.Black
        Me.Label327.Name = "Label327"
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.Gainsboro
        Me.Label328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label328, "Label328")
        Me.Label328.ForeColor = System.Drawing.Color.Black
        Me.Label328.Name = "Label328"
        '
        'lbl171
        '
        Me.lbl171.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl171, "lbl171")
        Me.lbl171.ForeColor = System.Drawing.Color.Maroon
        Me.lbl171.Name = "lbl171"
        '
        'lbl170
        '
        Me.lbl170.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl170, "lbl170")
        Me.lbl170.ForeColor = System.Drawing.Color.Maroon
        Me.lbl170.Name = "lbl170"
        '
        'lbl169
        '
        Me.lbl169.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl169, "lbl169")
        Me.lbl169.ForeColor = System.Drawing.Color.Maroon
        Me.lbl169.Name = "lbl169"
        '
        'lbl168
        '
        Me.lbl168.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl168, "lbl168")
        Me.lbl168.ForeColor = System.Drawing.Color.Maroon
        Me.lbl168.Name = "lbl168"
        '
        'lbl167
        '
        Me.lbl167.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl167, "lbl167")
        Me.lbl167.ForeColor = System.Drawing.Color.Maroon
        Me.lbl167.Name = "lbl167"
        '
        'lbl166
        '
        Me.lbl166.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl166, "lbl166")
        Me.lbl166.ForeColor = System.Drawing.Color.Maroon
        Me.lbl166.Name = "lbl166"
        '
        'lbl165
        '
        Me.lbl165.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl165, "lbl165")
        Me.lbl165.ForeColor = System.Drawing.Color.Maroon
        Me.lbl165.Name = "lbl165"
        '
        'lbl164
        '
        Me.lbl164.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl164, "lbl164")
        Me.lbl164.ForeColor = System.Drawing.Color.Maroon
        Me.lbl164.Name = "lbl164"
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.Gainsboro
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label337, "Label337")
        Me.Label337.ForeColor = System.Drawing.Color.Black
        Me.Label337.Name = "Label337"
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.Color.Gainsboro
        Me.Label338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label338, "Label338")
        Me.Label338.ForeColor = System.Drawing.Color.Black
        Me.Label338.Name = "Label338"
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.Gainsboro
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label339, "Label339")
        Me.Label339.ForeColor = System.Drawing.Color.Black
        Me.Label339.Name = "Label339"
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.Color.Gainsboro
        Me.Label340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label340, "Label340")
        Me.Label340.ForeColor = System.Drawing.Color.Black
        Me.Label340.Name = "Label340"
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.Gainsboro
        Me.Label341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label341, "Label341")
        Me.Label341.ForeColor = System.Drawing.Color.Black
        Me.Label341.Name = "Label341"
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.Gainsboro
        Me.Label342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label342, "Label342")
        Me.Label342.ForeColor = System.Drawing.Color.Black
        Me.Label342.Name = "Label342"
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.Gainsboro
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label343, "Label343")
        Me.Label343.ForeColor = System.Drawing.Color.Black
        Me.Label343.Name = "Label343"
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.Gainsboro
        Me.Label344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label344, "Label344")
        Me.Label344.ForeColor = System.Drawing.Color.Black
        Me.Label344.Name = "Label344"
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.Gainsboro
        Me.Label345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label345, "Label345")
        Me.Label345.ForeColor = System.Drawing.Color.Black
        Me.Label345.Name = "Label345"
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.Gainsboro
        Me.Label346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label346, "Label346")
        Me.Label346.ForeColor = System.Drawing.Color.Black
        Me.Label346.Name = "Label346"
    End Sub
End Class
