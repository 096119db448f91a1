Namespace Global.App.Resources

    ''' <summary>
    ''' The program's string table. An entry that a line of code depends on (a member name called
    ''' by CallByName, a file pattern, a key name, an empty default) holds that value; every other
    ''' entry is a neutral placeholder that returns its own name, which keeps page names and combo
    ''' items distinct.
    ''' </summary>
    Public NotInheritable Class StringTable
        Public Shared Function GetText14() As String
            Return NameOf(GetText14)
        End Function
        Public Shared Function GetText24() As String
            Return NameOf(GetText24)
        End Function
        Public Shared Function GetText26() As String
            Return NameOf(GetText26)
        End Function
        Public Shared Function GetText28() As String
            Return NameOf(GetText28)
        End Function
        Public Shared Function GetText29() As String
            Return NameOf(GetText29)
        End Function
        Public Shared Function GetText30() As String
            Return NameOf(GetText30)
        End Function
        Public Shared Function GetText33() As String
            Return NameOf(GetText33)
        End Function
        Public Shared Function GetText35() As String
            Return NameOf(GetText35)
        End Function
        Public Shared Function GetText36() As String
            Return ""
        End Function
        Public Shared Function GetText70() As String
            Return NameOf(GetText70)
        End Function
        Public Shared Function GetText71() As String
            Return NameOf(GetText71)
        End Function
        Public Shared Function GetText72() As String
            Return NameOf(GetText72)
        End Function
        Public Shared Function GetText73() As String
            Return NameOf(GetText73)
        End Function
        Public Shared Function GetText74() As String
            Return "~$"
        End Function
        Public Shared Function GetText75() As String
            Return ".do"
        End Function
        Public Shared Function GetText76() As String
            Return "InvokeRequired"
        End Function
        Public Shared Function GetText77() As String
            Return "Items"
        End Function
        Public Shared Function GetText78() As String
            Return "ContainsKey"
        End Function
        Public Shared Function GetText79() As String
            Return "Add"
        End Function
        Public Shared Function GetText80() As String
            Return "Items"
        End Function
        Public Shared Function GetText81() As String
            Return "Count"
        End Function
        Public Shared Function GetText82() As String
            Return "SubItems"
        End Function
        Public Shared Function GetText83() As String
            Return "Add"
        End Function
        Public Shared Function GetText84() As String
            Return "Text"
        End Function
        Public Shared Function GetText85() As String
            Return "*.do*"
        End Function
        Public Shared Function GetText86() As String
            Return " "
        End Function
        Public Shared Function GetText87() As String
            Return ""
        End Function
        Public Shared Function GetText88() As String
            Return NameOf(GetText88)
        End Function
        Public Shared Function GetText89() As String
            Return NameOf(GetText89)
        End Function
        Public Shared Function GetText90() As String
            Return NameOf(GetText90)
        End Function
        Public Shared Function GetText91() As String
            Return NameOf(GetText91)
        End Function
        Public Shared Function GetText92() As String
            Return "Delete"
        End Function
        Public Shared Function GetText94() As String
            Return NameOf(GetText94)
        End Function
        Public Shared Function GetText118() As String
            Return NameOf(GetText118)
        End Function
        Public Shared Function GetText119() As String
            Return NameOf(GetText119)
        End Function
        Public Shared Function GetText120() As String
            Return NameOf(GetText120)
        End Function
        Public Shared Function GetText121() As String
            Return NameOf(GetText121)
        End Function
        Public Shared Function GetText122() As String
            Return NameOf(GetText122)
        End Function
        Public Shared Function GetText123() As String
            Return NameOf(GetText123)
        End Function
        Public Shared Function GetText150() As String
            Return NameOf(GetText150)
        End Function
        Public Shared Function GetText161() As String
            Return NameOf(GetText161)
        End Function
        Public Shared Function GetText162() As String
            Return NameOf(GetText162)
        End Function
        Public Shared Function GetText163() As String
            Return NameOf(GetText163)
        End Function
        Public Shared Function GetText164() As String
            Return NameOf(GetText164)
        End Function
        Public Shared Function GetText165() As String
            Return NameOf(GetText165)
        End Function
        Public Shared Function GetText166() As String
            Return NameOf(GetText166)
        End Function
        Public Shared Function GetText167() As String
            Return NameOf(GetText167)
        End Function
        Public Shared Function GetText168() As String
            Return NameOf(GetText168)
        End Function
        Public Shared Function GetText169() As String
            Return NameOf(GetText169)
        End Function
        Public Shared Function GetText170() As String
            Return NameOf(GetText170)
        End Function
        Public Shared Function GetText171() As String
            Return NameOf(GetText171)
        End Function
        Public Shared Function GetText172() As String
            Return NameOf(GetText172)
        End Function
        Public Shared Function GetText173() As String
            Return NameOf(GetText173)
        End Function
        Public Shared Function GetText174() As String
            Return NameOf(GetText174)
        End Function
        Public Shared Function GetText175() As String
            Return NameOf(GetText175)
        End Function
        Public Shared Function GetText176() As String
            Return NameOf(GetText176)
        End Function
        Public Shared Function GetText177() As String
            Return NameOf(GetText177)
        End Function
        Public Shared Function GetText178() As String
            Return NameOf(GetText178)
        End Function
        Public Shared Function GetText179() As String
            Return NameOf(GetText179)
        End Function
        Public Shared Function GetText180() As String
            Return NameOf(GetText180)
        End Function
        Public Shared Function GetText181() As String
            Return NameOf(GetText181)
        End Function
        Public Shared Function GetText182() As String
            Return NameOf(GetText182)
        End Function
        Public Shared Function GetText183() As String
            Return NameOf(GetText183)
        End Function
        Public Shared Function GetText184() As String
            Return NameOf(GetText184)
        End Function
        Public Shared Function GetText185() As String
            Return NameOf(GetText185)
        End Function
        Public Shared Function GetText186() As String
            Return NameOf(GetText186)
        End Function
        Public Shared Function GetText187() As String
            Return NameOf(GetText187)
        End Function
        Public Shared Function GetText188() As String
            Return NameOf(GetText188)
        End Function
        Public Shared Function GetText189() As String
            Return NameOf(GetText189)
        End Function
        Public Shared Function GetText190() As String
            Return NameOf(GetText190)
        End Function
        Public Shared Function GetText191() As String
            Return NameOf(GetText191)
        End Function
        Public Shared Function GetText192() As String
            Return NameOf(GetText192)
        End Function
        Public Shared Function GetText193() As String
            Return NameOf(GetText193)
        End Function
        Public Shared Function GetText194() As String
            Return NameOf(GetText194)
        End Function
        Public Shared Function GetText195() As String
            Return NameOf(GetText195)
        End Function
        Public Shared Function GetText196() As String
            Return NameOf(GetText196)
        End Function
        Public Shared Function GetText197() As String
            Return NameOf(GetText197)
        End Function
        Public Shared Function GetText198() As String
            Return NameOf(GetText198)
        End Function
        Public Shared Function GetText199() As String
            Return NameOf(GetText199)
        End Function
        Public Shared Function GetText200() As String
            Return NameOf(GetText200)
        End Function
        Public Shared Function GetText201() As String
            Return NameOf(GetText201)
        End Function
        Public Shared Function GetText202() As String
            Return NameOf(GetText202)
        End Function
        Public Shared Function GetText203() As String
            Return NameOf(GetText203)
        End Function
        Public Shared Function GetText204() As String
            Return NameOf(GetText204)
        End Function
        Public Shared Function GetText205() As String
            Return NameOf(GetText205)
        End Function
        Public Shared Function GetText206() As String
            Return NameOf(GetText206)
        End Function
        Public Shared Function GetText207() As String
            Return NameOf(GetText207)
        End Function
        Public Shared Function GetText208() As String
            Return NameOf(GetText208)
        End Function
        Public Shared Function GetText209() As String
            Return NameOf(GetText209)
        End Function
        Public Shared Function GetText210() As String
            Return NameOf(GetText210)
        End Function
        Public Shared Function GetText211() As String
            Return NameOf(GetText211)
        End Function
        Public Shared Function GetText212() As String
            Return NameOf(GetText212)
        End Function
        Public Shared Function GetText213() As String
            Return NameOf(GetText213)
        End Function
        Public Shared Function GetText214() As String
            Return NameOf(GetText214)
        End Function
        Public Shared Function GetText215() As String
            Return NameOf(GetText215)
        End Function
        Public Shared Function GetText216() As String
            Return NameOf(GetText216)
        End Function
        Public Shared Function GetText217() As String
            Return NameOf(GetText217)
        End Function
        Public Shared Function GetText218() As String
            Return NameOf(GetText218)
        End Function
        Public Shared Function GetText219() As String
            Return NameOf(GetText219)
        End Function
        Public Shared Function GetText220() As String
            Return NameOf(GetText220)
        End Function
        Public Shared Function GetText221() As String
            Return NameOf(GetText221)
        End Function
        Public Shared Function GetText222() As String
            Return NameOf(GetText222)
        End Function
        Public Shared Function GetText223() As String
            Return NameOf(GetText223)
        End Function
        Public Shared Function GetText224() As String
            Return NameOf(GetText224)
        End Function
        Public Shared Function GetText225() As String
            Return NameOf(GetText225)
        End Function
        Public Shared Function GetText226() As String
            Return NameOf(GetText226)
        End Function
        Public Shared Function GetText227() As String
            Return NameOf(GetText227)
        End Function
        Public Shared Function GetText228() As String
            Return NameOf(GetText228)
        End Function
        Public Shared Function GetText229() As String
            Return NameOf(GetText229)
        End Function
        Public Shared Function GetText230() As String
            Return NameOf(GetText230)
        End Function
        Public Shared Function GetText231() As String
            Return NameOf(GetText231)
        End Function
        Public Shared Function GetText232() As String
            Return NameOf(GetText232)
        End Function
        Public Shared Function GetText233() As String
            Return NameOf(GetText233)
        End Function
        Public Shared Function GetText234() As String
            Return NameOf(GetText234)
        End Function
        Public Shared Function GetText235() As String
            Return NameOf(GetText235)
        End Function
        Public Shared Function GetText236() As String
            Return NameOf(GetText236)
        End Function
        Public Shared Function GetText237() As String
            Return NameOf(GetText237)
        End Function
        Public Shared Function GetText238() As String
            Return NameOf(GetText238)
        End Function
        Public Shared Function GetText239() As String
            Return NameOf(GetText239)
        End Function
        Public Shared Function GetText240() As String
            Return NameOf(GetText240)
        End Function
        Public Shared Function GetText241() As String
            Return NameOf(GetText241)
        End Function
        Public Shared Function GetText242() As String
            Return NameOf(GetText242)
        End Function
        Public Shared Function GetText243() As String
            Return NameOf(GetText243)
        End Function
        Public Shared Function GetText244() As String
            Return NameOf(GetText244)
        End Function
        Public Shared Function GetText245() As String
            Return NameOf(GetText245)
        End Function
        Public Shared Function GetText246() As String
            Return NameOf(GetText246)
        End Function
        Public Shared Function GetText247() As String
            Return NameOf(GetText247)
        End Function
        Public Shared Function GetText248() As String
            Return NameOf(GetText248)
        End Function
        Public Shared Function GetText249() As String
            Return NameOf(GetText249)
        End Function
        Public Shared Function GetText250() As String
            Return NameOf(GetText250)
        End Function
        Public Shared Function GetText251() As String
            Return NameOf(GetText251)
        End Function
        Public Shared Function GetText252() As String
            Return NameOf(GetText252)
        End Function
        Public Shared Function GetText253() As String
            Return NameOf(GetText253)
        End Function
        Public Shared Function GetText254() As String
            Return NameOf(GetText254)
        End Function
        Public Shared Function GetText255() As String
            Return NameOf(GetText255)
        End Function
        Public Shared Function GetText256() As String
            Return NameOf(GetText256)
        End Function
        Public Shared Function GetText257() As String
            Return NameOf(GetText257)
        End Function
        Public Shared Function GetText258() As String
            Return NameOf(GetText258)
        End Function
        Public Shared Function GetText259() As String
            Return NameOf(GetText259)
        End Function
        Public Shared Function GetText260() As String
            Return NameOf(GetText260)
        End Function
        Public Shared Function GetText261() As String
            Return NameOf(GetText261)
        End Function
        Public Shared Function GetText262() As String
            Return NameOf(GetText262)
        End Function
        Public Shared Function GetText263() As String
            Return NameOf(GetText263)
        End Function
        Public Shared Function GetText264() As String
            Return NameOf(GetText264)
        End Function
        Public Shared Function GetText265() As String
            Return NameOf(GetText265)
        End Function
        Public Shared Function GetText266() As String
            Return NameOf(GetText266)
        End Function
        Public Shared Function GetText267() As String
            Return NameOf(GetText267)
        End Function
        Public Shared Function GetText268() As String
            Return NameOf(GetText268)
        End Function
        Public Shared Function GetText269() As String
            Return NameOf(GetText269)
        End Function
        Public Shared Function GetText270() As String
            Return NameOf(GetText270)
        End Function
        Public Shared Function GetText271() As String
            Return NameOf(GetText271)
        End Function
        Public Shared Function GetText272() As String
            Return NameOf(GetText272)
        End Function
        Public Shared Function GetText273() As String
            Return NameOf(GetText273)
        End Function
        Public Shared Function GetText274() As String
            Return NameOf(GetText274)
        End Function
        Public Shared Function GetText275() As String
            Return NameOf(GetText275)
        End Function
        Public Shared Function GetText276() As String
            Return NameOf(GetText276)
        End Function
        Public Shared Function GetText277() As String
            Return NameOf(GetText277)
        End Function
        Public Shared Function GetText278() As String
            Return NameOf(GetText278)
        End Function
        Public Shared Function GetText279() As String
            Return NameOf(GetText279)
        End Function
        Public Shared Function GetText280() As String
            Return NameOf(GetText280)
        End Function
        Public Shared Function GetText281() As String
            Return NameOf(GetText281)
        End Function
        Public Shared Function GetText282() As String
            Return NameOf(GetText282)
        End Function
        Public Shared Function GetText283() As String
            Return NameOf(GetText283)
        End Function
        Public Shared Function GetText284() As String
            Return NameOf(GetText284)
        End Function
        Public Shared Function GetText285() As String
            Return NameOf(GetText285)
        End Function
        Public Shared Function GetText286() As String
            Return NameOf(GetText286)
        End Function
        Public Shared Function GetText287() As String
            Return NameOf(GetText287)
        End Function
        Public Shared Function GetText288() As String
            Return NameOf(GetText288)
        End Function
        Public Shared Function GetText289() As String
            Return NameOf(GetText289)
        End Function
        Public Shared Function GetText290() As String
            Return NameOf(GetText290)
        End Function
        Public Shared Function GetText291() As String
            Return NameOf(GetText291)
        End Function
        Public Shared Function GetText292() As String
            Return NameOf(GetText292)
        End Function
        Public Shared Function GetText293() As String
            Return NameOf(GetText293)
        End Function
        Public Shared Function GetText294() As String
            Return NameOf(GetText294)
        End Function
        Public Shared Function GetText295() As String
            Return NameOf(GetText295)
        End Function
        Public Shared Function GetText296() As String
            Return NameOf(GetText296)
        End Function
        Public Shared Function GetText297() As String
            Return NameOf(GetText297)
        End Function
        Public Shared Function GetText316() As String
            Return NameOf(GetText316)
        End Function
        Public Shared Function GetText371() As String
            Return NameOf(GetText371)
        End Function
        Public Shared Function GetText372() As String
            Return NameOf(GetText372)
        End Function
        Public Shared Function GetText373() As String
            Return NameOf(GetText373)
        End Function
        Public Shared Function GetText374() As String
            Return NameOf(GetText374)
        End Function
        Public Shared Function GetText375() As String
            Return NameOf(GetText375)
        End Function
        Public Shared Function GetText376() As String
            Return NameOf(GetText376)
        End Function
        Public Shared Function GetText377() As String
            Return NameOf(GetText377)
        End Function
        Public Shared Function GetText378() As String
            Return NameOf(GetText378)
        End Function
        Public Shared Function GetText379() As String
            Return NameOf(GetText379)
        End Function
        Public Shared Function GetText380() As String
            Return NameOf(GetText380)
        End Function
        Public Shared Function GetText381() As String
            Return NameOf(GetText381)
        End Function
        Public Shared Function GetText382() As String
            Return NameOf(GetText382)
        End Function
        Public Shared Function GetText383() As String
            Return NameOf(GetText383)
        End Function
        Public Shared Function GetText384() As String
            Return NameOf(GetText384)
        End Function
        Public Shared Function GetText385() As String
            Return NameOf(GetText385)
        End Function
        Public Shared Function GetText386() As String
            Return NameOf(GetText386)
        End Function
        Public Shared Function GetText387() As String
            Return NameOf(GetText387)
        End Function
        Public Shared Function GetText388() As String
            Return NameOf(GetText388)
        End Function
        Public Shared Function GetText389() As String
            Return NameOf(GetText389)
        End Function
        Public Shared Function GetText390() As String
            Return NameOf(GetText390)
        End Function
        Public Shared Function GetText391() As String
            Return NameOf(GetText391)
        End Function
        Public Shared Function GetText392() As String
            Return NameOf(GetText392)
        End Function
        Public Shared Function GetText393() As String
            Return NameOf(GetText393)
        End Function
        Public Shared Function GetText394() As String
            Return NameOf(GetText394)
        End Function
        Public Shared Function GetText395() As String
            Return NameOf(GetText395)
        End Function
        Public Shared Function GetText396() As String
            Return NameOf(GetText396)
        End Function
        Public Shared Function GetText397() As String
            Return NameOf(GetText397)
        End Function
        Public Shared Function GetText398() As String
            Return NameOf(GetText398)
        End Function
        Public Shared Function GetText399() As String
            Return NameOf(GetText399)
        End Function
        Public Shared Function GetText400() As String
            Return NameOf(GetText400)
        End Function
        Public Shared Function GetText401() As String
            Return NameOf(GetText401)
        End Function
        Public Shared Function GetText402() As String
            Return NameOf(GetText402)
        End Function
        Public Shared Function GetText403() As String
            Return NameOf(GetText403)
        End Function
        Public Shared Function GetText404() As String
            Return NameOf(GetText404)
        End Function
        Public Shared Function GetText405() As String
            Return NameOf(GetText405)
        End Function
        Public Shared Function GetText406() As String
            Return NameOf(GetText406)
        End Function
        Public Shared Function GetText407() As String
            Return NameOf(GetText407)
        End Function
        Public Shared Function GetText408() As String
            Return NameOf(GetText408)
        End Function
        Public Shared Function GetText409() As String
            Return NameOf(GetText409)
        End Function
        Public Shared Function GetText410() As String
            Return NameOf(GetText410)
        End Function
        Public Shared Function GetText411() As String
            Return NameOf(GetText411)
        End Function
        Public Shared Function GetText412() As String
            Return NameOf(GetText412)
        End Function
        Public Shared Function GetText413() As String
            Return NameOf(GetText413)
        End Function
        Public Shared Function GetText414() As String
            Return NameOf(GetText414)
        End Function
        Public Shared Function GetText415() As String
            Return NameOf(GetText415)
        End Function
        Public Shared Function GetText416() As String
            Return NameOf(GetText416)
        End Function
        Public Shared Function GetText417() As String
            Return NameOf(GetText417)
        End Function
        Public Shared Function GetText418() As String
            Return NameOf(GetText418)
        End Function
        Public Shared Function GetText419() As String
            Return NameOf(GetText419)
        End Function
        Public Shared Function GetText420() As String
            Return NameOf(GetText420)
        End Function
        Public Shared Function GetText421() As String
            Return NameOf(GetText421)
        End Function
        Public Shared Function GetText422() As String
            Return NameOf(GetText422)
        End Function
        Public Shared Function GetText423() As String
            Return NameOf(GetText423)
        End Function
        Public Shared Function GetText424() As String
            Return NameOf(GetText424)
        End Function
        Public Shared Function GetText425() As String
            Return NameOf(GetText425)
        End Function
        Public Shared Function GetText426() As String
            Return NameOf(GetText426)
        End Function
        Public Shared Function GetText427() As String
            Return NameOf(GetText427)
        End Function
        Public Shared Function GetText428() As String
            Return NameOf(GetText428)
        End Function
        Public Shared Function GetText429() As String
            Return NameOf(GetText429)
        End Function
        Public Shared Function GetText430() As String
            Return NameOf(GetText430)
        End Function
        Public Shared Function GetText431() As String
            Return NameOf(GetText431)
        End Function
        Public Shared Function GetText432() As String
            Return NameOf(GetText432)
        End Function
        Public Shared Function GetText433() As String
            Return NameOf(GetText433)
        End Function
        Public Shared Function GetText434() As String
            Return NameOf(GetText434)
        End Function
        Public Shared Function GetText435() As String
            Return NameOf(GetText435)
        End Function
        Public Shared Function GetText436() As String
            Return NameOf(GetText436)
        End Function
        Public Shared Function GetText437() As String
            Return NameOf(GetText437)
        End Function
        Public Shared Function GetText438() As String
            Return NameOf(GetText438)
        End Function
        Public Shared Function GetText439() As String
            Return NameOf(GetText439)
        End Function
        Public Shared Function GetText440() As String
            Return NameOf(GetText440)
        End Function
        Public Shared Function GetText441() As String
            Return NameOf(GetText441)
        End Function
        Public Shared Function GetText442() As String
            Return NameOf(GetText442)
        End Function
        Public Shared Function GetText443() As String
            Return NameOf(GetText443)
        End Function
        Public Shared Function GetText444() As String
            Return NameOf(GetText444)
        End Function
        Public Shared Function GetText445() As String
            Return NameOf(GetText445)
        End Function
        Public Shared Function GetText446() As String
            Return NameOf(GetText446)
        End Function
        Public Shared Function GetText447() As String
            Return NameOf(GetText447)
        End Function
        Public Shared Function GetText448() As String
            Return NameOf(GetText448)
        End Function
        Public Shared Function GetText449() As String
            Return NameOf(GetText449)
        End Function
        Public Shared Function GetText450() As String
            Return NameOf(GetText450)
        End Function
        Public Shared Function GetText451() As String
            Return NameOf(GetText451)
        End Function
        Public Shared Function GetText452() As String
            Return NameOf(GetText452)
        End Function
        Public Shared Function GetText453() As String
            Return NameOf(GetText453)
        End Function
        Public Shared Function GetText454() As String
            Return NameOf(GetText454)
        End Function
        Public Shared Function GetText455() As String
            Return NameOf(GetText455)
        End Function
        Public Shared Function GetText456() As String
            Return NameOf(GetText456)
        End Function
        Public Shared Function GetText457() As String
            Return NameOf(GetText457)
        End Function
        Public Shared Function GetText458() As String
            Return NameOf(GetText458)
        End Function
        Public Shared Function GetText459() As String
            Return NameOf(GetText459)
        End Function
        Public Shared Function GetText460() As String
            Return NameOf(GetText460)
        End Function
        Public Shared Function GetText461() As String
            Return NameOf(GetText461)
        End Function
        Public Shared Function GetText462() As String
            Return NameOf(GetText462)
        End Function
        Public Shared Function GetText463() As String
            Return NameOf(GetText463)
        End Function
        Public Shared Function GetText464() As String
            Return NameOf(GetText464)
        End Function
        Public Shared Function GetText465() As String
            Return NameOf(GetText465)
        End Function
        Public Shared Function GetText466() As String
            Return NameOf(GetText466)
        End Function
        Public Shared Function GetText467() As String
            Return NameOf(GetText467)
        End Function
        Public Shared Function GetText468() As String
            Return NameOf(GetText468)
        End Function
        Public Shared Function GetText469() As String
            Return NameOf(GetText469)
        End Function
        Public Shared Function GetText470() As String
            Return NameOf(GetText470)
        End Function
        Public Shared Function GetText471() As String
            Return NameOf(GetText471)
        End Function
        Public Shared Function GetText472() As String
            Return NameOf(GetText472)
        End Function
        Public Shared Function GetText473() As String
            Return NameOf(GetText473)
        End Function
        Public Shared Function GetText474() As String
            Return NameOf(GetText474)
        End Function
        Public Shared Function GetText475() As String
            Return NameOf(GetText475)
        End Function
        Public Shared Function GetText476() As String
            Return NameOf(GetText476)
        End Function
        Public Shared Function GetText477() As String
            Return NameOf(GetText477)
        End Function
        Public Shared Function GetText478() As String
            Return NameOf(GetText478)
        End Function
        Public Shared Function GetText479() As String
            Return NameOf(GetText479)
        End Function
        Public Shared Function GetText480() As String
            Return NameOf(GetText480)
        End Function
        Public Shared Function GetText481() As String
            Return NameOf(GetText481)
        End Function
        Public Shared Function GetText482() As String
            Return NameOf(GetText482)
        End Function
        Public Shared Function GetText483() As String
            Return NameOf(GetText483)
        End Function
        Public Shared Function GetText484() As String
            Return NameOf(GetText484)
        End Function
        Public Shared Function GetText485() As String
            Return NameOf(GetText485)
        End Function
        Public Shared Function GetText486() As String
            Return NameOf(GetText486)
        End Function
        Public Shared Function GetText487() As String
            Return NameOf(GetText487)
        End Function
        Public Shared Function GetText488() As String
            Return NameOf(GetText488)
        End Function
        Public Shared Function GetText489() As String
            Return NameOf(GetText489)
        End Function
        Public Shared Function GetText490() As String
            Return NameOf(GetText490)
        End Function
        Public Shared Function GetText491() As String
            Return NameOf(GetText491)
        End Function
        Public Shared Function GetText492() As String
            Return NameOf(GetText492)
        End Function
        Public Shared Function GetText493() As String
            Return NameOf(GetText493)
        End Function
        Public Shared Function GetText494() As String
            Return NameOf(GetText494)
        End Function
        Public Shared Function GetText495() As String
            Return NameOf(GetText495)
        End Function
        Public Shared Function GetText496() As String
            Return NameOf(GetText496)
        End Function
        Public Shared Function GetText497() As String
            Return NameOf(GetText497)
        End Function
        Public Shared Function GetText498() As String
            Return NameOf(GetText498)
        End Function
        Public Shared Function GetText499() As String
            Return NameOf(GetText499)
        End Function
        Public Shared Function GetText500() As String
            Return NameOf(GetText500)
        End Function
        Public Shared Function GetText501() As String
            Return NameOf(GetText501)
        End Function
        Public Shared Function GetText502() As String
            Return NameOf(GetText502)
        End Function
        Public Shared Function GetText503() As String
            Return NameOf(GetText503)
        End Function
        Public Shared Function GetText504() As String
            Return NameOf(GetText504)
        End Function
        Public Shared Function GetText505() As String
            Return NameOf(GetText505)
        End Function
        Public Shared Function GetText506() As String
            Return NameOf(GetText506)
        End Function
        Public Shared Function GetText507() As String
            Return NameOf(GetText507)
        End Function
        Public Shared Function GetText508() As String
            Return NameOf(GetText508)
        End Function
        Public Shared Function GetText509() As String
            Return NameOf(GetText509)
        End Function
        Public Shared Function GetText510() As String
            Return NameOf(GetText510)
        End Function
        Public Shared Function GetText511() As String
            Return NameOf(GetText511)
        End Function
        Public Shared Function GetText512() As String
            Return NameOf(GetText512)
        End Function
        Public Shared Function GetText513() As String
            Return NameOf(GetText513)
        End Function
        Public Shared Function GetText514() As String
            Return NameOf(GetText514)
        End Function
        Public Shared Function GetText515() As String
            Return NameOf(GetText515)
        End Function
        Public Shared Function GetText516() As String
            Return NameOf(GetText516)
        End Function
        Public Shared Function GetText517() As String
            Return NameOf(GetText517)
        End Function
        Public Shared Function GetText518() As String
            Return NameOf(GetText518)
        End Function
        Public Shared Function GetText519() As String
            Return NameOf(GetText519)
        End Function
        Public Shared Function GetText520() As String
            Return NameOf(GetText520)
        End Function
        Public Shared Function GetText521() As String
            Return NameOf(GetText521)
        End Function
        Public Shared Function GetText522() As String
            Return NameOf(GetText522)
        End Function
        Public Shared Function GetText523() As String
            Return NameOf(GetText523)
        End Function
        Public Shared Function GetText524() As String
            Return NameOf(GetText524)
        End Function
        Public Shared Function GetText525() As String
            Return NameOf(GetText525)
        End Function
        Public Shared Function GetText526() As String
            Return NameOf(GetText526)
        End Function
        Public Shared Function GetText527() As String
            Return NameOf(GetText527)
        End Function
        Public Shared Function GetText528() As String
            Return NameOf(GetText528)
        End Function
        Public Shared Function GetText529() As String
            Return NameOf(GetText529)
        End Function
        Public Shared Function GetText530() As String
            Return NameOf(GetText530)
        End Function
        Public Shared Function GetText531() As String
            Return NameOf(GetText531)
        End Function
        Public Shared Function GetText532() As String
            Return NameOf(GetText532)
        End Function
        Public Shared Function GetText533() As String
            Return NameOf(GetText533)
        End Function
        Public Shared Function GetText534() As String
            Return NameOf(GetText534)
        End Function
        Public Shared Function GetText535() As String
            Return NameOf(GetText535)
        End Function
        Public Shared Function GetText536() As String
            Return NameOf(GetText536)
        End Function
        Public Shared Function GetText537() As String
            Return NameOf(GetText537)
        End Function
        Public Shared Function GetText538() As String
            Return NameOf(GetText538)
        End Function
        Public Shared Function GetText539() As String
            Return NameOf(GetText539)
        End Function
        Public Shared Function GetText540() As String
            Return NameOf(GetText540)
        End Function
        Public Shared Function GetText541() As String
            Return NameOf(GetText541)
        End Function
        Public Shared Function GetText542() As String
            Return NameOf(GetText542)
        End Function
        Public Shared Function GetText543() As String
            Return NameOf(GetText543)
        End Function
        Public Shared Function GetText544() As String
            Return NameOf(GetText544)
        End Function
        Public Shared Function GetText545() As String
            Return NameOf(GetText545)
        End Function
        Public Shared Function GetText546() As String
            Return NameOf(GetText546)
        End Function
        Public Shared Function GetText547() As String
            Return NameOf(GetText547)
        End Function
        Public Shared Function GetText548() As String
            Return NameOf(GetText548)
        End Function
        Public Shared Function GetText549() As String
            Return NameOf(GetText549)
        End Function
        Public Shared Function GetText550() As String
            Return NameOf(GetText550)
        End Function
        Public Shared Function GetText551() As String
            Return NameOf(GetText551)
        End Function
        Public Shared Function GetText552() As String
            Return NameOf(GetText552)
        End Function
        Public Shared Function GetText553() As String
            Return NameOf(GetText553)
        End Function
        Public Shared Function GetText554() As String
            Return NameOf(GetText554)
        End Function
        Public Shared Function GetText555() As String
            Return NameOf(GetText555)
        End Function
        Public Shared Function GetText556() As String
            Return NameOf(GetText556)
        End Function
        Public Shared Function GetText557() As String
            Return NameOf(GetText557)
        End Function
        Public Shared Function GetText558() As String
            Return NameOf(GetText558)
        End Function
        Public Shared Function GetText559() As String
            Return NameOf(GetText559)
        End Function
        Public Shared Function GetText560() As String
            Return NameOf(GetText560)
        End Function
        Public Shared Function GetText561() As String
            Return NameOf(GetText561)
        End Function
        Public Shared Function GetText562() As String
            Return NameOf(GetText562)
        End Function
        Public Shared Function GetText563() As String
            Return NameOf(GetText563)
        End Function
        Public Shared Function GetText564() As String
            Return NameOf(GetText564)
        End Function
        Public Shared Function GetText565() As String
            Return NameOf(GetText565)
        End Function
        Public Shared Function GetText566() As String
            Return NameOf(GetText566)
        End Function
        Public Shared Function GetText567() As String
            Return NameOf(GetText567)
        End Function
        Public Shared Function GetText568() As String
            Return NameOf(GetText568)
        End Function
        Public Shared Function GetText569() As String
            Return NameOf(GetText569)
        End Function
        Public Shared Function GetText570() As String
            Return NameOf(GetText570)
        End Function
        Public Shared Function GetText571() As String
            Return NameOf(GetText571)
        End Function
        Public Shared Function GetText572() As String
            Return NameOf(GetText572)
        End Function
        Public Shared Function GetText573() As String
            Return NameOf(GetText573)
        End Function
        Public Shared Function GetText574() As String
            Return NameOf(GetText574)
        End Function
        Public Shared Function GetText575() As String
            Return NameOf(GetText575)
        End Function
        Public Shared Function GetText576() As String
            Return NameOf(GetText576)
        End Function
        Public Shared Function GetText577() As String
            Return NameOf(GetText577)
        End Function
        Public Shared Function GetText578() As String
            Return NameOf(GetText578)
        End Function
        Public Shared Function GetText579() As String
            Return NameOf(GetText579)
        End Function
        Public Shared Function GetText580() As String
            Return NameOf(GetText580)
        End Function
        Public Shared Function GetText581() As String
            Return NameOf(GetText581)
        End Function
        Public Shared Function GetText582() As String
            Return NameOf(GetText582)
        End Function
        Public Shared Function GetText583() As String
            Return NameOf(GetText583)
        End Function
        Public Shared Function GetText584() As String
            Return NameOf(GetText584)
        End Function
        Public Shared Function GetText585() As String
            Return NameOf(GetText585)
        End Function
        Public Shared Function GetText586() As String
            Return NameOf(GetText586)
        End Function
        Public Shared Function GetText587() As String
            Return NameOf(GetText587)
        End Function
        Public Shared Function GetText588() As String
            Return NameOf(GetText588)
        End Function
        Public Shared Function GetText589() As String
            Return NameOf(GetText589)
        End Function
        Public Shared Function GetText590() As String
            Return NameOf(GetText590)
        End Function
        Public Shared Function GetText591() As String
            Return NameOf(GetText591)
        End Function
        Public Shared Function GetText592() As String
            Return NameOf(GetText592)
        End Function
        Public Shared Function GetText593() As String
            Return NameOf(GetText593)
        End Function
        Public Shared Function GetText594() As String
            Return NameOf(GetText594)
        End Function
        Public Shared Function GetText595() As String
            Return NameOf(GetText595)
        End Function
        Public Shared Function GetText596() As String
            Return NameOf(GetText596)
        End Function
        Public Shared Function GetText597() As String
            Return NameOf(GetText597)
        End Function
        Public Shared Function GetText598() As String
            Return NameOf(GetText598)
        End Function
        Public Shared Function GetText599() As String
            Return NameOf(GetText599)
        End Function
        Public Shared Function GetText600() As String
            Return NameOf(GetText600)
        End Function
        Public Shared Function GetText601() As String
            Return NameOf(GetText601)
        End Function
        Public Shared Function GetText602() As String
            Return NameOf(GetText602)
        End Function
        Public Shared Function GetText603() As String
            Return NameOf(GetText603)
        End Function
        Public Shared Function GetText604() As String
            Return NameOf(GetText604)
        End Function
        Public Shared Function GetText605() As String
            Return NameOf(GetText605)
        End Function
        Public Shared Function GetText606() As String
            Return NameOf(GetText606)
        End Function
        Public Shared Function GetText607() As String
            Return NameOf(GetText607)
        End Function
        Public Shared Function GetText608() As String
            Return NameOf(GetText608)
        End Function
        Public Shared Function GetText609() As String
            Return NameOf(GetText609)
        End Function
        Public Shared Function GetText610() As String
            Return NameOf(GetText610)
        End Function
        Public Shared Function GetText611() As String
            Return NameOf(GetText611)
        End Function
        Public Shared Function GetText612() As String
            Return NameOf(GetText612)
        End Function
        Public Shared Function GetText613() As String
            Return NameOf(GetText613)
        End Function
        Public Shared Function GetText614() As String
            Return NameOf(GetText614)
        End Function
    End Class
End Namespace
