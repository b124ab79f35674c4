''' <summary>
''' Runs a typing drill in which the user copies a passage word by word and each word is checked as
''' soon as its trailing space is typed. On load, it fills the reference box with one of nine fixed
''' passages chosen by the shared Which_Para value, counts its words and highlights the first word
''' in blue. Each released Space key in the typing box compares the just-typed word with the
''' highlighted reference word, counts a match, paints a mismatch red, protects everything typed so
''' far and highlights the next reference word. Two cursors move in step: SelectionStart1 and
''' SelectionEnd1 track the reference word, and SelectionStart2 tracks where the next typed word
''' begins. When the checked word ends at the last character of the passage, a completion message
''' appears, and the Leave handler keeps focus in the typing box so the Space check keeps working.
''' </summary>
Public Class TempParagraphDrillForm2

    Private fstart As Integer

    ''' <summary>
    ''' Number of space-separated words in the passage, counted once by the Load handler; it starts
    ''' at 0 and nothing in this form resets it, so it covers a single load of this instance.
    ''' </summary>
    Private wordcount As Int64 = 0
    ''' <summary>
    ''' Count of typed words that matched their reference word exactly; it is set to 0 at load and
    ''' goes up by one per match in KeyUp.
    ''' </summary>
    Private rightword As Integer
    Private starttime As Object
    Private endime As Object
    Private hhe As Integer
    Private hhs As Integer
    Private mme As Integer
    Private mms As Integer
    Private sse As Integer
    Private sss As Integer
    Private hh As Integer
    Private mm As Integer
    Private ss As Integer
    Private completetime As String
    Private spd As Single
    Private complete As Single
    Private sumcomplete As Single
    Private degree As Integer
    ''' <summary>
    ''' Start index of the current word in the reference text; after each checked word it becomes
    ''' SelectionEnd1 + 1, stepping over one separating space.
    ''' </summary>
    Private SelectionStart1 As Int64 = 0
    ''' <summary>
    ''' Exclusive end of the current reference word, computed as start plus selection length; when
    ''' it equals the text length, the word is the passage's last.
    ''' </summary>
    Private SelectionEnd1 As Int64
    ''' <summary>
    ''' Index in the typing box where the next typed word begins; it advances by the typed word's
    ''' length plus one for its space, whether the word matched or not.
    ''' </summary>
    Private SelectionStart2 As Int64 = 0
    Private SelectionEnd2 As Int64
    ''' <summary>
    ''' Typed word taken from the typing box for the comparison; it is cleared after every check.
    ''' </summary>
    Private yourword As String
    ''' <summary>
    ''' Completion flag, set to 1 when the last reference word has been checked and read at the end
    ''' of KeyUp.
    ''' </summary>
    Private exityes As Integer
    Private d As Integer
    Private arc1 As Single
    Private arc2 As Single
    Private Const pi As Double = 3.14159265

    ''' <summary>
    ''' Prepares the drill before first use: styles both boxes, loads the passage, counts its words,
    ''' resets progress and highlights the first word, so that KeyUp starts from index 0 in both
    ''' boxes.
    ''' </summary>
    Private Sub TempParagraphDrillForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both boxes get the same font, loaded from the Fonts folder beside the executable at 20
        ' points, so reference and typed words look alike.
        RTBoxExerciseText.Font = FontsModule.CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 20, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseType.Font = FontsModule.CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 20, FontStyle.Regular, GraphicsUnit.Point)

        RTBoxExerciseText.ForeColor = Color.Black
        ' Both boxes get the same pale background and black text; black is also the colour KeyUp
        ' restores on a reference word once it has been checked.
        RTBoxExerciseText.BackColor = Color.FromArgb(240, 255, 219)
        RTBoxExerciseType.ForeColor = Color.Black
        RTBoxExerciseType.BackColor = Color.FromArgb(240, 255, 219)

        ' Both boxes are cleared first, so if Which_Para is outside 1 to 9 no branch sets the
        ' text, the passage stays empty, the counting loop never runs and no word is highlighted.
        RTBoxExerciseText.Text = Nothing
        RTBoxExerciseType.Text = Nothing

        RTBoxExerciseText.Font = FontsModule.CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 20, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseType.Font = FontsModule.CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 20, FontStyle.Regular, GraphicsUnit.Point)

        ' Which_Para is only read here; each value from 1 to 9 selects one fixed passage string
        ' for the reference box.
        If Which_Para = 1 Then

            RTBoxExerciseText.Text = "lwjt Lo;a dks fn;k dSls fn[kk;sA esjh rkjhQ gh lquuh gS rks esjk lkeuk djus okys ¼nq'eu½ ds fdlh enZ] vkSjr ;k cPps ls iwNks] ;w le>ks fd lhek lqj{kk cy ,d rkykc gSA vkSj eaS ml rkykc dk lcls cMk exjePN gw¡A ysfdu eSa dksbZ ekewyh exjePN ugha gw¡A esjh [kky xsaMs dh gS] esjk fnekd ykseM+h dk] esjk tcM+k 'ksj dk] esjh vk¡[ks xh) dh] esjh ukd dqRrs dh] esjh ;knkLr gkFkh dh] vkSj pky fprs dh gSA esjh idM vEVksil dh gS] esjh lkals dkscjk ls Hkh [krjukd gSA esjk tky edM+h ds tky ls Hkh [krjukd gSA lquk gS fd rqe xSj dkuwuh dke djus ds tknwxj dgykrs gks] rjl vk jgk gS eq>s rqe ij] vHkh Hkh oDr gS] rkykc eas mrjus ls igys vius cky cPpks dk [;ky djks vkSj pqipki okfil yksV tkvksA bruk lkjk ekywe gksus ds ckn Hkh vkxs c<s vkSj gkjksxs] rks [kwu ds vklw jksvksxs] rqEgkjk oks gh gky gksxk] tks mapkbZ ls fxjus okys dkp ds crZu dk gksrk gSA cychj pkS/kjh"

        ElseIf Which_Para = 2 Then

            RTBoxExerciseText.Text = "vkf[kj gksrh D;k gS ;g I;kj dh dsesLVªhA dksbZ O;fDr vxj fdlh ls lPpk I;kj djrk gS] rks ml le; mldh euksfLFkfr D;k gksrh gS] ;g tkuuk vklku ugha gSA ;g Hkkouk flQZ os gh le> ldrs gSa] tks I;kj djrs gSa ;k bl nkSj ls xqtj pqds gSaaA vly esa izse dks gesa'kk fny ls tksM+k x;k gS] fnekx ls ughaA izsfe;ksa ds ckjs esa dgk Hkh tkrk gS fd vxj mUgksusa fnekx ls gh dke fy;k gksrk] rks os fny yxkus dh Hkwy dHkh ugha djrs] ysfdu gky gh esa fd, x, dqN v/;;uksa ls bl ckr dk [kqyklk gqvk gS fd izse dh ;s Hkkouk,a fnekx ls xgjh tqM+h gSa vkSj buds dkj.k fnekx esa dbZ jklk;fud xfrfof/k;ka gksrh gSaA fdlh Hkh I;kj djus okys ds fy, vkleku esa fcuk iad ds mM+uk dkQh ljy gksrk gSA izse esa os flQZ vPNh vPNh ckrsa gh ugh lksprs] cfYd muds fnekx o 'kjhj esa dbZ jklk;fud xfrfof/k;ka Hkh gksrh gSaaA bl ckjs esa fd, x, v/;;u bl iz'u dk gy rks ugha [kkst ik, fd I;kj D;ks o dSls gksrk gSa] ysfdu bl ckr ij jks'kuh Mkyus esa t:j lQy gq, gSa fd izse esa vkdaB Mwcs fdlh O;fDr dh Hkkouk,a bruh vthc D;ksa gksrh gSaA bl laca/k esa jVxlZ ;wfuoflZVh esa fd, x, ,d v/;;u lsa irk pyrk gS fd I;kj dh Hkkouk dk lh/kk laca/k fnekx esa ik, tkus okys jlk;u  Mksikekbu vkSj uksjfiufÝc ls gSA ;g v/;;u djus okyh gsysu fQ'kj us crk;k dh I;kj djus okyks dh uhan vkSj Hkw[k xk;c gksus dk dkj.k Hkh ;gh gSaaA ,slk gh ,d vkSj v/;;u djus okyh czwdgsosu us'kuy yscksjsVjh dh uksjk oksYdkso us crk;k fd tc mUgkus Mªx ,fMDV vkSj izsfe;ks ds O;ogkj dk fo'ys k.k fd;k] rks os Lo;a Hkh gSjku jg x;h] D;ksfd nksuks esa dkQh lekurk, FkhaA tc I;kj esa vkadB Mwcs O;fDr dk izseh mlds ikl gksrk gSaa] rks mlds ftruk [kq'k vkSj lq[kh nwljk dksbZ ugha gksrk] ysfdu vxj izseh ikl u gks] rks mldk gky [kjkc gks tkrk gSaA ;gh lc ,d Mªx ,fMDV ds lkFk gksrk gSA cychj pkS/kjh"

        ElseIf Which_Para = 3 Then

            RTBoxExerciseText.Text = "pk; ugha gksrh rks egaxkk vkVk gks tkrkA ekywe ugha fdruk /kkVk gks tkrkA pk; fiyk dj cPpksa dks ikyk tk ldrk gSaA pk; fiyk dj esgekuks dks Vkyk tk ldrk gSA T;knk nksLr cuk ysuk iki gks x;k gS pk; ik.kh esa ipkl dk uksV lkQ gks x;k gSA losjs losjs ,d fHk[kkjh cksyk HkkbZ lkgc] pk; ihaÅxk] rks eSus dgk oks jgh gksVy tk ds ihA mlus dgk&iSls ugha gSA rks eSus dgk fQj er ihA vjs pk; t:jh gS ;k eksjkjth nslkbZ tSlh dksbZ etcwjh gS fd ethZ u ethZ ihuk gh iM+sA bruk dg dj ge LVs'ku dh vksj c<sA rc fHk[kkjh dgus yxk& HkkbZ lkgc vktdy ds tekus esa dpgjh esa gks ;k Fkkus esa lc txg pk; dh gh ppkZ gSaA Hkkstu ls T;knk bldk [kpkZ gSaA fQj Hkh yksx ih jgs gSa vkSj fgUnqLrku ds vk/ks yksx blh ds lgkjs th jgs gSa]pk; ds iSls ns nhft, Hkxoku vkidk Hkyk djsxkA iSlks ls ?kj HkjsxkA rks eSus dgk /kU;oknA vxj Hkxoku ij Hkjkslk gS rks mUgh ls lEidZ lk/kA eq>s D;wa chp esa ysrk gSA mlus dgk [kqnk nsus okyks dks nsrk gS ojuk ojuk bUlku [kkyh gkFk iSnk gksrk gSA bl ckr ij fHk[kkjh dks eSaus ikap iSls fn,ij ml dEc[r us ugha fy, vkS j dgk ekbZ cki fHk[kkjh eSa gwa ;k vki \ eSaus dgk vxj fny [kksydj nsus yx tkÅa rks ,d fnu eSa [kqn rsjs tSlk fHk[kkjh cu tkÅaA fQj Hkh[k ekaxw vkSj ns'k dh bTtr [kwaVh ij VkaxwA vjs dqN 'keZ dj gÍk dÍk 'kjhj gS vkSj Hkh[k ekax jgk gS vkSj og Hkh vke lM+d ijA mlus dgk&HkkbZ lkgc lM+d ij ugha ekaxw rks D;k dksbZ nqdku [kksy yw\ eSaus dgk dqN dke /ka/kk dj] fcuk dke /ka/ks ds thou v/kwjk gSaA mlus dgk D;k ;g /ka/kk cqjk gS\ cgqr lksp le>dj idM+k gSA u dksbZ yQM+k u dksbZ dkuwu u dksbZ dk;nk] cl Qk;nk gh Qk;nkA eSaus dgk Hkh[k ekaxuk dkuwuh vijk/k gSA rks brus esa D;k ns[krk gw¡] dkuwu dk j{kd ;kuh fd flikgh mlds lkeus vk x;kA flikgh us ,d utj MkyhA fHk[kkjh us dVksjs esa ls poUuh fudkyh o flikgh dks Fkek nhA flikgh poUuh ysdj py fn;kA fQj fHk[kkjh cksyk&HkkbZ lkgc] ns[k fy;k vkids ns'k dk dkuwuA dsoy poUuh esa fcd x;kA vjs yksx rks ns'k dh Nkrh ij cSB dj ,s'kksvkjke ls fnu dkV jgs gS] vki fdlfy, mins'k ckaV jgs gSaA ns'k vkSj mins'k pquko ftrus ds gh dke vkrs gSaA eSaus dgk&,d rks gekjs ns'k dh [kkrk gS Åij ls eq>s jktuhfr fl[kkrk gSA pqYYkq Hkj ikuh esa Mwc dj ej D;ksa ugha tkrk\ mlus dgk&eSa D;ks ejus ds fy, tkÅ\ vHkh rd ns'k ds usrk ftank gSA ftudk vktdy ;gh /ka/kk gSaA ns'k ds dgs tkus okys ekU; ifjokj ds yksx 'kkSy  yisV dj fons'kksa esa tkrs gSa] yk[kks dh HkhM+] djksM+ks dk dtZ >ksyh esa Mky ykrs gS] vkt foRrea=ky; nsf[k,A fons'kks ds lkeusa dVksjk ysdj [kMk gS]eSaus Hkh[k ekaxh rks ns'k dh bTtr dk [;ky vk x;kA ,dk,d vka[kks ds lkeus va/kdkj vkus yxkA og fHk[kkjh fHk[kkjh ugha vkt dk fgUnqLrku utj vkus yxkA cychj pkS/kjh"

        ElseIf Which_Para = 4 Then

            RTBoxExerciseText.Text = "viuk viuk er ,d ewfrZdkj usa ,d ewfrZ cuk;h vkSj mlesa mnkl psgjs dk fp=.k fd;k vkSj ml ewfrZ dks pksjkgs ds ,d ,sls LFkku ij j[kh] ftls lHkh yksx vklkuh ls ns[k ldsA ewfrZ dks ns[k dbZ ykxks us mldh iz'kalk dh fdarq mnkl psgjs dks ns[kdj dqN yksxks us vius fopkj dqN bl izdkj O;Dr fd;s& vkWfQlj&fj'or ysrs idM+k x;kA v/;kid&cspkjs dk LFkkukUrj.k gks x;k gS ;k V~;wlu ugha vkbZ gksxhA 'kjkch&mLrkn dks vkt feyh ughaA fo/kkFkhZ& vkt bldk fjtYV [kqyk gSaA O;kikjh&blds xksnke esa Nkik iM+k gSA oSKkfud& iz;ksx esa lQyrk ugha feyh gSaA esjk fopkj& esajs fopkj ls cspkjk csjkstxkjh ds dkj.k mnkl gSA usrk th&yxrk gS mLrkn ?kksVkys esa idM+k x;kA Mªkboj&yxrk gS mLrkn dh xkM+h idM+h x;hA fopkj eUFku& vki vius thou esa tks dqN Hkh izkIr djrs gS] og lc vkids fopkjks ds gh izHkko ds dkj.k gS vkSj mlh ds vuqlkj mudk :i] jax] vkSj xq.k Hkh gksrk gSA vkpj.k jfgr fopkj fdrusa gh vPNs D;ksa u gksa mUgs [kksVs eksrh dh rjg le>uk pkfg,A cychj pkS/kjh"

        ElseIf Which_Para = 5 Then

            RTBoxExerciseText.Text = "rqeus dHkh fdlh dks izse fd;k gS\ lquk gS eSus] jkekuqt ,d xkWo ls xqtjrs gSaA ,d vkneh vk;k vkSj mlus dgk fd eq>s Hkxoku ls feyk nsaA eq>s Hkxoku ls izse djk nsaA eSa Hkxor izse dk I;klk gw¡A jkekuqt us dgk& Bgjks] bruh tYnh er djksA rqels eSa dqN iwNw¡\ rqeus dHkh fdlh dks izse fd;k gS\ mlus dgk] dHkh ugha ]dHkh ughA eq>s rks flQZ Hkxoku ls izse gSA jkekuqt us dgk] dHkh fdlh dks fd;k gks Hkwy pwd ls\ ml vkneh us dgk] csdkj dh ckrks ls le; D;ksa tk;k djok jgs gSa\ izse bR;knh ls eSa lnk nwj jgk gw¡A eSaus dHkh fdlh dks izse fd;k gh ughaA jkekuqt us dgk] fQj rqels dgrk gw¡] ,dckj lkspks] fdlh dks fd;k gks] fdlh ikS/ks dks fd;k gks] fdlh vkneh dks fd;k gks] fdlh L=h dks fd;k gks] fdlh cPps dks fd;k gks] fdlh dks Hkh fd;k gks\ LoHkkor% ml vkneh us lkspk fd vxj eSa dgw¡ fd eSaus fdlh dks izse fd;k gS rks jkekuqt dgsaxs fd v;ksX; gS rwA blfy, mlus dgk] eSaus fd;k gh ughaA mlus dgk fd eSa lkQ dgrk gw¡] izse ls eSa lnk nwj jgk] eq>s rks Hkxor izse dh vkdka{kk gSaA jkekuqt us dgk] fQj eSa cM+h eqf'dy esa gw¡A fQj eSa dqN Hkh u dj ikÅ¡xk] D;ksfd vxj rwus fdlh dks FkksM+k Hkh izse fd;k gksrk] rks mlh izse dh fdj.k ds lgkjs eSa rq>s Hkxor izse ds lwjt rd igq¡pk nsrkA FkksM+k lk Hkh rwus fdlh esa >k¡dk gksrk izse ls rks eSa rq>s iwjs vfLrRo ds nkj esa /kDdk ns nsrkA ysfdu rw dgrk gS fd rwus izse fd;k gh ugha] ;g rks ,sls gqvk fd EkSa fdlh vkneh ls iwNw¡ fd rwus dHkh jks'kuh ns[kh \ feV~Vh dk nh;k tyrk gqvk ns[kk\ og dgs ugha]eq>s rks lwjt fn[kk nsa]nh;k eSusa dHkh ns[kk gh ughaA iwNrk gw¡ fd dHkh rq>s ,dk/k fdj.k NIij ls QwVrh gqbZ fn[kkbZ iM+h gksxhA og dgs dgk¡ dh ckrsa dj jgs gSa\ fdj.k oxSjg ls viuk dksbZ laca/k gh ugha] ge rks lwjt ds izseh gSaA rks jkekuqt usa dgk] tSls ml vkneh ls eq>s dguk iM+s fd {kek dj] rw fdj.k Hkh ugha [kkst ik;k] lwjt vc rq>s dSls le>kÅ¡\ D;ksafd gj fdj.k lwjt dk jkLrk gSaSA O;fDr dk izse Hkh Hkxor izse dh 'kq:vkr gSaA O;fDr dk izse ,d NksVh lh f[kM+dh gS] >jks[kk gS] ftlesa ls  ge fdlh ,d O;fDr esa ls ijekRek dks ns[krs gSaaA og f[kM+dh gSA rks] jkekuqt us dgk] rw ,d eSa Hkh >kad ldk gks rks eSa rw>s lcesa >k¡dus dh  dyk crk nw¡A ysfdu rw gS] rwus dHkh >k¡dk gh ughaA cychj pkS/kjh"

        ElseIf Which_Para = 6 Then

            RTBoxExerciseText.Text = "rqeus dHkh fdlh dks izse fd;k gS\ lquk gS eSus] jkekuqt ,d xkWo ls xqtjrs gSaA ,d vkneh vk;k vkSj mlus dgk fd eq>s Hkxoku ls feyk nsaA eq>s Hkxoku ls izse djk nsaA eSa Hkxor izse dk I;klk gw¡A jkekuqt us dgk& Bgjks] bruh tYnh er djksA rqels eSa dqN iwNw¡\ rqeus dHkh fdlh dks izse fd;k gS\ mlus dgk] dHkh ugha ]dHkh ughA eq>s rks flQZ Hkxoku ls izse gSA jkekuqt us dgk] dHkh fdlh dks fd;k gks Hkwy pwd ls\ ml vkneh us dgk] csdkj dh ckrks ls le; D;ksa tk;k djok jgs gSa\ izse bR;knh ls eSa lnk nwj jgk gw¡A eSaus dHkh fdlh dks izse fd;k gh ughaA jkekuqt us dgk] fQj rqels dgrk gw¡] ,dckj lkspks] fdlh dks fd;k gks] fdlh ikS/ks dks fd;k gks] fdlh vkneh dks fd;k gks] fdlh L=h dks fd;k gks] fdlh cPps dks fd;k gks] fdlh dks Hkh fd;k gks\ LoHkkor% ml vkneh us lkspk fd vxj eSa dgw¡ fd eSaus fdlh dks izse fd;k gS rks jkekuqt dgsaxs fd v;ksX; gS rwA blfy, mlus dgk] eSaus fd;k gh ughaA mlus dgk fd eSa lkQ dgrk gw¡] izse ls eSa lnk nwj jgk] eq>s rks Hkxor izse dh vkdka{kk gSaA jkekuqt us dgk] fQj eSa cM+h eqf'dy esa gw¡A fQj eSa dqN Hkh u dj ikÅ¡xk] D;ksfd vxj rwus fdlh dks FkksM+k Hkh izse fd;k gksrk] rks mlh izse dh fdj.k ds lgkjs eSa rq>s Hkxor izse ds lwjt rd igq¡pk nsrkA FkksM+k lk Hkh rwus fdlh esa >k¡dk gksrk izse ls rks eSa rq>s iwjs vfLrRo ds nkj esa /kDdk ns nsrkA ysfdu rw dgrk gS fd rwus izse fd;k gh ugha] ;g rks ,sls gqvk fd EkSa fdlh vkneh ls iwNw¡ fd rwus dHkh jks'kuh ns[kh \ feV~Vh dk nh;k tyrk gqvk ns[kk\ og dgs ugha]eq>s rks lwjt fn[kk nsa]nh;k eSusa dHkh ns[kk gh ughaA iwNrk gw¡ fd dHkh rq>s ,dk/k fdj.k NIij ls QwVrh gqbZ fn[kkbZ iM+h gksxhA og dgs dgk¡ dh ckrsa dj jgs gSa\ fdj.k oxSjg ls viuk dksbZ laca/k gh ugha] ge rks lwjt ds izseh gSaA rks jkekuqt usa dgk] tSls ml vkneh ls eq>s dguk iM+s fd {kek dj] rw fdj.k Hkh ugha [kkst ik;k] lwjt vc rq>s dSls le>kÅ¡\ D;ksafd gj fdj.k lwjt dk jkLrk gSaSA O;fDr dk izse Hkh Hkxor izse dh 'kq:vkr gSaA O;fDr dk izse ,d NksVh lh f[kM+dh gS] >jks[kk gS] ftlesa ls  ge fdlh ,d O;fDr esa ls ijekRek dks ns[krs gSaaA og f[kM+dh gSA rks] jkekuqt us dgk] rw ,d eSa Hkh >kad ldk gks rks eSa rw>s lcesa >k¡dus dh  dyk crk nw¡A ysfdu rw gS] rwus dHkh >k¡dk gh ughaA cychj pkS/kjh"

        ElseIf Which_Para = 7 Then

            RTBoxExerciseText.Text = "rqeus dHkh fdlh dks izse fd;k gS\ lquk gS eSus] jkekuqt ,d xkWo ls xqtjrs gSaA ,d vkneh vk;k vkSj mlus dgk fd eq>s Hkxoku ls feyk nsaA eq>s Hkxoku ls izse djk nsaA eSa Hkxor izse dk I;klk gw¡A jkekuqt us dgk& Bgjks] bruh tYnh er djksA rqels eSa dqN iwNw¡\ rqeus dHkh fdlh dks izse fd;k gS\ mlus dgk] dHkh ugha ]dHkh ughA eq>s rks flQZ Hkxoku ls izse gSA jkekuqt us dgk] dHkh fdlh dks fd;k gks Hkwy pwd ls\ ml vkneh us dgk] csdkj dh ckrks ls le; D;ksa tk;k djok jgs gSa\ izse bR;knh ls eSa lnk nwj jgk gw¡A eSaus dHkh fdlh dks izse fd;k gh ughaA jkekuqt us dgk] fQj rqels dgrk gw¡] ,dckj lkspks] fdlh dks fd;k gks] fdlh ikS/ks dks fd;k gks] fdlh vkneh dks fd;k gks] fdlh L=h dks fd;k gks] fdlh cPps dks fd;k gks] fdlh dks Hkh fd;k gks\ LoHkkor% ml vkneh us lkspk fd vxj eSa dgw¡ fd eSaus fdlh dks izse fd;k gS rks jkekuqt dgsaxs fd v;ksX; gS rwA blfy, mlus dgk] eSaus fd;k gh ughaA mlus dgk fd eSa lkQ dgrk gw¡] izse ls eSa lnk nwj jgk] eq>s rks Hkxor izse dh vkdka{kk gSaA jkekuqt us dgk] fQj eSa cM+h eqf'dy esa gw¡A fQj eSa dqN Hkh u dj ikÅ¡xk] D;ksfd vxj rwus fdlh dks FkksM+k Hkh izse fd;k gksrk] rks mlh izse dh fdj.k ds lgkjs eSa rq>s Hkxor izse ds lwjt rd igq¡pk nsrkA FkksM+k lk Hkh rwus fdlh esa >k¡dk gksrk izse ls rks eSa rq>s iwjs vfLrRo ds nkj esa /kDdk ns nsrkA ysfdu rw dgrk gS fd rwus izse fd;k gh ugha] ;g rks ,sls gqvk fd EkSa fdlh vkneh ls iwNw¡ fd rwus dHkh jks'kuh ns[kh \ feV~Vh dk nh;k tyrk gqvk ns[kk\ og dgs ugha]eq>s rks lwjt fn[kk nsa]nh;k eSusa dHkh ns[kk gh ughaA iwNrk gw¡ fd dHkh rq>s ,dk/k fdj.k NIij ls QwVrh gqbZ fn[kkbZ iM+h gksxhA og dgs dgk¡ dh ckrsa dj jgs gSa\ fdj.k oxSjg ls viuk dksbZ laca/k gh ugha] ge rks lwjt ds izseh gSaA rks jkekuqt usa dgk] tSls ml vkneh ls eq>s dguk iM+s fd {kek dj] rw fdj.k Hkh ugha [kkst ik;k] lwjt vc rq>s dSls le>kÅ¡\ D;ksafd gj fdj.k lwjt dk jkLrk gSaSA O;fDr dk izse Hkh Hkxor izse dh 'kq:vkr gSaA O;fDr dk izse ,d NksVh lh f[kM+dh gS] >jks[kk gS] ftlesa ls  ge fdlh ,d O;fDr esa ls ijekRek dks ns[krs gSaaA og f[kM+dh gSA rks] jkekuqt us dgk] rw ,d eSa Hkh >kad ldk gks rks eSa rw>s lcesa >k¡dus dh  dyk crk nw¡A ysfdu rw gS] rwus dHkh >k¡dk gh ughaA cychj pkS/kjh"

        ElseIf Which_Para = 8 Then

            RTBoxExerciseText.Text = "rqeus dHkh fdlh dks izse fd;k gS\ lquk gS eSus] jkekuqt ,d xkWo ls xqtjrs gSaA ,d vkneh vk;k vkSj mlus dgk fd eq>s Hkxoku ls feyk nsaA eq>s Hkxoku ls izse djk nsaA eSa Hkxor izse dk I;klk gw¡A jkekuqt us dgk& Bgjks] bruh tYnh er djksA rqels eSa dqN iwNw¡\ rqeus dHkh fdlh dks izse fd;k gS\ mlus dgk] dHkh ugha ]dHkh ughA eq>s rks flQZ Hkxoku ls izse gSA jkekuqt us dgk] dHkh fdlh dks fd;k gks Hkwy pwd ls\ ml vkneh us dgk] csdkj dh ckrks ls le; D;ksa tk;k djok jgs gSa\ izse bR;knh ls eSa lnk nwj jgk gw¡A eSaus dHkh fdlh dks izse fd;k gh ughaA jkekuqt us dgk] fQj rqels dgrk gw¡] ,dckj lkspks] fdlh dks fd;k gks] fdlh ikS/ks dks fd;k gks] fdlh vkneh dks fd;k gks] fdlh L=h dks fd;k gks] fdlh cPps dks fd;k gks] fdlh dks Hkh fd;k gks\ LoHkkor% ml vkneh us lkspk fd vxj eSa dgw¡ fd eSaus fdlh dks izse fd;k gS rks jkekuqt dgsaxs fd v;ksX; gS rwA blfy, mlus dgk] eSaus fd;k gh ughaA mlus dgk fd eSa lkQ dgrk gw¡] izse ls eSa lnk nwj jgk] eq>s rks Hkxor izse dh vkdka{kk gSaA jkekuqt us dgk] fQj eSa cM+h eqf'dy esa gw¡A fQj eSa dqN Hkh u dj ikÅ¡xk] D;ksfd vxj rwus fdlh dks FkksM+k Hkh izse fd;k gksrk] rks mlh izse dh fdj.k ds lgkjs eSa rq>s Hkxor izse ds lwjt rd igq¡pk nsrkA FkksM+k lk Hkh rwus fdlh esa >k¡dk gksrk izse ls rks eSa rq>s iwjs vfLrRo ds nkj esa /kDdk ns nsrkA ysfdu rw dgrk gS fd rwus izse fd;k gh ugha] ;g rks ,sls gqvk fd EkSa fdlh vkneh ls iwNw¡ fd rwus dHkh jks'kuh ns[kh \ feV~Vh dk nh;k tyrk gqvk ns[kk\ og dgs ugha]eq>s rks lwjt fn[kk nsa]nh;k eSusa dHkh ns[kk gh ughaA iwNrk gw¡ fd dHkh rq>s ,dk/k fdj.k NIij ls QwVrh gqbZ fn[kkbZ iM+h gksxhA og dgs dgk¡ dh ckrsa dj jgs gSa\ fdj.k oxSjg ls viuk dksbZ laca/k gh ugha] ge rks lwjt ds izseh gSaA rks jkekuqt usa dgk] tSls ml vkneh ls eq>s dguk iM+s fd {kek dj] rw fdj.k Hkh ugha [kkst ik;k] lwjt vc rq>s dSls le>kÅ¡\ D;ksafd gj fdj.k lwjt dk jkLrk gSaSA O;fDr dk izse Hkh Hkxor izse dh 'kq:vkr gSaA O;fDr dk izse ,d NksVh lh f[kM+dh gS] >jks[kk gS] ftlesa ls  ge fdlh ,d O;fDr esa ls ijekRek dks ns[krs gSaaA og f[kM+dh gSA rks] jkekuqt us dgk] rw ,d eSa Hkh >kad ldk gks rks eSa rw>s lcesa >k¡dus dh  dyk crk nw¡A ysfdu rw gS] rwus dHkh >k¡dk gh ughaA cychj pkS/kjh"

        ElseIf Which_Para = 9 Then

            RTBoxExerciseText.Text = "rqeus dHkh fdlh dks izse fd;k gS\ lquk gS eSus] jkekuqt ,d xkWo ls xqtjrs gSaA ,d vkneh vk;k vkSj mlus dgk fd eq>s Hkxoku ls feyk nsaA eq>s Hkxoku ls izse djk nsaA eSa Hkxor izse dk I;klk gw¡A jkekuqt us dgk& Bgjks] bruh tYnh er djksA rqels eSa dqN iwNw¡\ rqeus dHkh fdlh dks izse fd;k gS\ mlus dgk] dHkh ugha ]dHkh ughA eq>s rks flQZ Hkxoku ls izse gSA jkekuqt us dgk] dHkh fdlh dks fd;k gks Hkwy pwd ls\ ml vkneh us dgk] csdkj dh ckrks ls le; D;ksa tk;k djok jgs gSa\ izse bR;knh ls eSa lnk nwj jgk gw¡A eSaus dHkh fdlh dks izse fd;k gh ughaA jkekuqt us dgk] fQj rqels dgrk gw¡] ,dckj lkspks] fdlh dks fd;k gks] fdlh ikS/ks dks fd;k gks] fdlh vkneh dks fd;k gks] fdlh L=h dks fd;k gks] fdlh cPps dks fd;k gks] fdlh dks Hkh fd;k gks\ LoHkkor% ml vkneh us lkspk fd vxj eSa dgw¡ fd eSaus fdlh dks izse fd;k gS rks jkekuqt dgsaxs fd v;ksX; gS rwA blfy, mlus dgk] eSaus fd;k gh ughaA mlus dgk fd eSa lkQ dgrk gw¡] izse ls eSa lnk nwj jgk] eq>s rks Hkxor izse dh vkdka{kk gSaA jkekuqt us dgk] fQj eSa cM+h eqf'dy esa gw¡A fQj eSa dqN Hkh u dj ikÅ¡xk] D;ksfd vxj rwus fdlh dks FkksM+k Hkh izse fd;k gksrk] rks mlh izse dh fdj.k ds lgkjs eSa rq>s Hkxor izse ds lwjt rd igq¡pk nsrkA FkksM+k lk Hkh rwus fdlh esa >k¡dk gksrk izse ls rks eSa rq>s iwjs vfLrRo ds nkj esa /kDdk ns nsrkA ysfdu rw dgrk gS fd rwus izse fd;k gh ugha] ;g rks ,sls gqvk fd EkSa fdlh vkneh ls iwNw¡ fd rwus dHkh jks'kuh ns[kh \ feV~Vh dk nh;k tyrk gqvk ns[kk\ og dgs ugha]eq>s rks lwjt fn[kk nsa]nh;k eSusa dHkh ns[kk gh ughaA iwNrk gw¡ fd dHkh rq>s ,dk/k fdj.k NIij ls QwVrh gqbZ fn[kkbZ iM+h gksxhA og dgs dgk¡ dh ckrsa dj jgs gSa\ fdj.k oxSjg ls viuk dksbZ laca/k gh ugha] ge rks lwjt ds izseh gSaA rks jkekuqt usa dgk] tSls ml vkneh ls eq>s dguk iM+s fd {kek dj] rw fdj.k Hkh ugha [kkst ik;k] lwjt vc rq>s dSls le>kÅ¡\ D;ksafd gj fdj.k lwjt dk jkLrk gSaSA O;fDr dk izse Hkh Hkxor izse dh 'kq:vkr gSaA O;fDr dk izse ,d NksVh lh f[kM+dh gS] >jks[kk gS] ftlesa ls  ge fdlh ,d O;fDr esa ls ijekRek dks ns[krs gSaaA og f[kM+dh gSA rks] jkekuqt us dgk] rw ,d eSa Hkh >kad ldk gks rks eSa rw>s lcesa >k¡dus dh  dyk crk nw¡A ysfdu rw gS] rwus dHkh >k¡dk gh ughaA cychj pkS/kjh"

        End If

        ' Counting walks the passage using Span, whose result is taken as the length of the word
        ' from the current index up to the next space. For "ab cd" (length 5), if Span gives 2 at
        ' index 0, the end is 2 and the next start is 3; at index 3 it gives 2, the end is 5, the
        ' next start is 6, and the loop exits with wordcount 2.
        While SelectionStart1 < Len(RTBoxExerciseText.Text)
            RTBoxExerciseText.SelectionStart = SelectionStart1
            RTBoxExerciseText.SelectionLength = Span(RTBoxExerciseText.Text, RTBoxExerciseText.SelectionStart, " "c)
            SelectionEnd1 = RTBoxExerciseText.SelectionStart + RTBoxExerciseText.SelectionLength
            ' The +1 skips a single separating space character, so words are expected to be
            ' separated by one space each.
            SelectionStart1 = SelectionEnd1 + 1
            wordcount = wordcount + 1
        End While
        ' The counting loop left SelectionStart1 past the end of the text, so it must return to 0
        ' here; otherwise the first KeyUp would find no word to check.
        RTBoxExerciseText.SelectionStart = 0
        SelectionStart1 = 0
        SelectionStart1 = 0
        ' Progress state is reset so the first typed word is read from index 0 of the typing box
        ' and scoring starts from zero.
        SelectionStart2 = 0
        completetime = ""
        rightword = 0
        exityes = 0
        ' Selects the first reference word with the same Span rule and colours it blue to mark it
        ' as the word to type; KeyUp later reselects it from SelectionStart1.
        If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
            RTBoxExerciseText.SelectionStart = SelectionStart1
            RTBoxExerciseText.SelectionLength = Span(RTBoxExerciseText.Text, RTBoxExerciseText.SelectionStart, " "c)
            SelectionEnd1 = RTBoxExerciseText.SelectionStart + RTBoxExerciseText.SelectionLength
            RTBoxExerciseText.SelectionColor = Color.Blue
        End If

    End Sub

    ''' <summary>
    ''' Checking happens only when Space is released, so a word is submitted by typing the space
    ''' after it; other keys add text without any scoring.
    ''' </summary>
    Private Sub RTBoxExerciseType_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RTBoxExerciseType.KeyUp

        If e.KeyCode = Keys.Space Then

            ' Once SelectionStart1 is past the end of the passage, later spaces are ignored and
            ' nothing more is scored.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then

                ' Reselects the current reference word so that its SelectedText can be compared
                ' below; scrolling keeps it in view, and the black colour removes the blue
                ' highlight before the cursor moves on.
                RTBoxExerciseText.SelectionStart = SelectionStart1
                RTBoxExerciseText.SelectionLength = Span(RTBoxExerciseText.Text, RTBoxExerciseText.SelectionStart, " "c)
                SelectionEnd1 = RTBoxExerciseText.SelectionStart + RTBoxExerciseText.SelectionLength
                RTBoxExerciseText.ScrollToCaret()
                RTBoxExerciseText.SelectionColor = Color.Black

                ' The typed word is read from SelectionStart2 up to the next space with the same
                ' Span rule, so both boxes are split into words the same way.
                RTBoxExerciseType.SelectionStart = SelectionStart2
                RTBoxExerciseType.SelectionLength = Span(RTBoxExerciseType.Text, RTBoxExerciseType.SelectionStart, " "c)
                yourword = RTBoxExerciseType.SelectedText

                ' The comparison is of whole words, so for the reference "ab" a typed "abc" or "a"
                ' does not score.
                If yourword = RTBoxExerciseText.SelectedText Then
                    rightword = rightword + 1
                    ' On KeyUp the space has already been typed, so the position just past that
                    ' space becomes the start of the next typed word, as long as typing happens
                    ' at the end of the box.
                    SelectionStart2 = SelectionStart2 + Len(yourword) + 1
                    RTBoxExerciseType.SelectionStart = SelectionStart2
                    ' Both branches set exityes when the checked word ends the passage, so the
                    ' last word finishes the drill whether or not it was typed correctly.
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then exityes = 1
                Else
                    RTBoxExerciseType.SelectionStart = SelectionStart2
                    ' The selection covers only the typed word and not its trailing space, so just
                    ' the word turns red.
                    RTBoxExerciseType.SelectionLength = Len(yourword)
                    RTBoxExerciseType.SelectionColor = Color.Red
                    SelectionStart2 = SelectionStart2 + Len(yourword) + 1
                    RTBoxExerciseType.SelectionStart = SelectionStart2
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then exityes = 1
                End If
                ' Everything typed so far, including the word just checked and its space, is
                ' marked protected so it can no longer be edited.
                RTBoxExerciseType.SelectionStart = 0
                RTBoxExerciseType.SelectionLength = Len(RTBoxExerciseType.Text)
                RTBoxExerciseType.SelectionProtected = True
                ' The caret goes back to the end so the next word is typed after the protected
                ' text, where SelectionStart2 expects it to begin.
                RTBoxExerciseType.SelectionStart = Len(RTBoxExerciseType.Text)
                yourword = ""

                ' Moves the reference cursor past the checked word and its single following space.
                ' With "ab cd" and "ab " typed, SelectionEnd1 is 2, so SelectionStart1 becomes 3,
                ' and SelectionStart2 has moved from 0 to 3.
                SelectionStart1 = SelectionEnd1 + 1

            End If

            ' Highlights the next reference word in blue if one remains. After "cd " is then
            ' typed, SelectionEnd1 is 5, which equals the length 5, so exityes becomes 1,
            ' SelectionStart1 becomes 6 and nothing more is highlighted.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                RTBoxExerciseText.SelectionStart = SelectionStart1
                RTBoxExerciseText.SelectionLength = Span(RTBoxExerciseText.Text, RTBoxExerciseText.SelectionStart, " "c)
                SelectionEnd1 = RTBoxExerciseText.SelectionStart + RTBoxExerciseText.SelectionLength
                RTBoxExerciseText.SelectionColor = Color.Blue
            End If
        End If

        ' exityes is reset before the message, so it shows once.
        If exityes = 1 Then
            exityes = 0
            ' The message box is modal, so the handler waits here until the user dismisses it.
            MsgBox("Exercise Completed!!!")
        End If

    End Sub

    ''' <summary>
    ''' Whenever the typing box loses focus it takes focus back, so keystrokes, and with them the
    ''' Space check, keep going to that box.
    ''' </summary>
    Private Sub RTBoxExerciseType_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTBoxExerciseType.Leave

        RTBoxExerciseType.Focus()

    End Sub

End Class
