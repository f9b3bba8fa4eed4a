Partial Module c_02_Sien_kaigo
    ''' <summary>
    ''' Returns one of three things for question number mm, depending on com. With com 2 it returns
    ''' the subject area. With com 3 it returns the correct choice digits. Any other com returns the
    ''' question as an HTML page. A number outside 103001 to 103060 returns "?" in every mode.
    ''' </summary>
    Public Function c_2003_kaigo_sien(com As Long, mm As Long, St As String) As String
        ' Bunya holds the area name that a matched block writes. Each block empties it before
        ' appending, so the "?" set below is never what a block hands back.
        Dim Bunya As String
        ' Five slots, 0 to 4, for choices 1 to 5. Every block fills all five, so no choice is left
        ' over from a previous question.
        Dim Sentakusi(4) As String
        ' Kubun is the only value taken from the number ranges. It becomes both the first return
        ' value and Siken_Kubun, whatever com is.
        Dim Kubun As String
        ' Mondai holds the stem of the matched question, led by a "<! 0 ->" marker. It is read
        ' only when the page is built, so area-only and answer-only calls never use it.
        Dim Mondai As String
        ' Kaitou collects one digit per choice slot whose text contains "On". It ends up zero to
        ' five characters long, with the digits in ascending order.
        Dim Kaitou As String

        ' The function value starts as "?" and is then replaced by Kubun. Kubun itself stays "?"
        ' unless a range matches, so an out-of-range number still yields "?".
        c_2003_kaigo_sien = "?"
        Bunya = "?"
        ' Kubun keeps this default for any number below 103001 or above 103060, including zero and
        ' negative values. For example, mm = 103061 returns "?" in area mode.
        Kubun = "?"

        ' These ranges are the only source of the area name that is returned and stored. The name
        ' written again inside each block is later replaced by the answer string. A question moved
        ' to another area must be moved here. The ranges hold 25, 15, 5 and 15 questions, 60 in
        ' all.
        If mm >= 103001 And mm <= 103025 Then Kubun = "介護支援分野"
        ' The ranges are tested with separate If statements rather than ElseIf, so all four tests
        ' run. They do not overlap, so at most one assigns Kubun. 103026 is the first number in
        ' this range and 103040 the last.
        If mm >= 103026 And mm <= 103040 Then Kubun = "保健医療サービス分野"
        ' Five numbers, 103041 to 103045, fall in this range. 103040 belongs to the range above
        ' and 103046 to the one below.
        If mm >= 103041 And mm <= 103045 Then Kubun = "保健医療サービス分野総合"
        ' The upper bound 103060 is also the last number with a question block, so the ranges and
        ' the blocks cover the same 60 numbers.
        If mm >= 103046 And mm <= 103060 Then Kubun = "福祉サービス分野"

        ' For a number outside every range, this "?" is what the function returns. The same "?" is
        ' stored in Siken_Kubun.
        c_2003_kaigo_sien = Kubun
        ' Siken_Kubun is written before any com check, so every mode updates it, even when the
        ' number matches no question.
        Siken_Kubun = Kubun
        ' Area-only mode leaves here, before the question blocks. Siken_Kotae and Siken_naiyo keep
        ' whatever an earlier call stored.
        If com = 2 Then GoTo Lbl_end

        ' Each block tests its own number and otherwise jumps to the next label. A lookup walks
        ' the chain in order, so labels and tests must stay paired and consecutive.
        If mm <> 103001 Then GoTo Lbl_103002
        ' In every block, the text appended to Bunya equals the range name for that block's
        ' number, so Bunya and Kubun agree whenever a block runs.
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        ' The number of choices asked for in the stem is never checked. The answer is built only
        ' from the "On" markers.
        Mondai = "<! 0 ->介護保険制度について、制度施行前の高齢者介護にかかる公的制度と比較して正しいものはどれか。２つ選べ。"

        ' Under HTML rules, "<!" not followed by "--" opens a comment that runs to the next ">".
        ' The marker therefore stays hidden in the page, provided it holds no ">" before its end.
        Sentakusi(0) = "<!- 1 On -->従来、高齢者のための福祉サービスは、老人福祉制度の下、市町村の措置によってサービスが決定されていたが、介護保険のサービスは高齢者自身の選択による契約に基づき利用できる。"

        Sentakusi(1) = "<!- 2 On -->従来、高齢者のための福祉サービスは、老人福祉、老人医療といった各制度から別々に提供されていたが、介護保険制度の下では、福祉サービスや保健医療サービスが総合的に提供されている。"

        ' An Off marker adds no digit at Lbl_Kaitou, so digits 3, 4 and 5 are absent from this
        ' question's answer.
        Sentakusi(2) = "<!- 3 Off -->従来、高齢者が福祉サービスを利用する際の負担は、受益に応じた負担であったが、介護保険制度の下では、所得に応じた負担になっている。"

        Sentakusi(3) = "<!- 4 Off -->従来どおり、介護保険制度の下においても、サービスの提供主体は市町村や社会福祉協議会などの公的な団体に限られている。"

        Sentakusi(4) = "<!- 5 Off -->従来、老人福祉制度の財源は全額公費で賄われていたが、介護保険制度の財源は全額高齢者の保険料によって賄われている。"

        ' This jump is required. Without it, execution falls into the next question's test, which
        ' fails and chains on to Lbl_end. The call would then return the area name with no answer
        ' and no page.
        GoTo Lbl_Kaitou

Lbl_103002:
        ' A lookup for 103002 fails the 103001 test and jumps here. Slots 0, 2 and 4 carry On, so
        ' Lbl_Kaitou builds "135".
        If mm <> 103002 Then GoTo Lbl_103003
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        ' The "<! 0 ->" prefix is closed by its own ">", so the page shows only the stem text
        ' after it. The 0 inside it is never displayed or read.
        Mondai = "<! 0 ->介護保険制度について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->国民は、自ら要介護状態となることを予防するよう努めることとされている。"

        Sentakusi(1) = "<!- 2 Off -->介護保険は、長期保険であり、保険料を支払った期間に応じて受けられる給付の額が変わる。"

        Sentakusi(2) = "<!- 3 On -->国民は、共同連帯の理念に基づき、介護保険事業に要する費用を公平に負担すべきこととされている。"

        Sentakusi(3) = "<!- 4 Off -->介護保険は、私保険と同様に個人別に収支均衡を図っているため、多くの給付を受ける人ほど保険料が高くなる。"

        Sentakusi(4) = "<!- 5 On -->社会保険方式である介護保険制度は、公費方式に比べ、公益（給付）と負担（保険料）の対応関係が明確であり、サービスの充実に伴う負担の増加について、国民の理解を得やすいという利点がある。"

        GoTo Lbl_Kaitou

Lbl_103003:
        If mm <> 103003 Then GoTo Lbl_103004
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護保険の保険者・被保険者について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->４０歳以上６５歳未満の医療保険の非加入者も、希望すれば第２号被保険者の資格を取得することができる。"

        Sentakusi(1) = "<!- 2 On -->第１号被保険者の保険料は市町村が決定し、第２号被保険者の保険料はその者が加入している健康保険組合等の医療保険者が決定する。"

        Sentakusi(2) = "<!- 3 On -->第２号被保険者は、医療保険加入者でなくなった日から、資格を喪失する。"

        Sentakusi(3) = "<!- 4 On -->生活保護法による救護施設に入所している者は、被保険者とならない。"

        Sentakusi(4) = "<!- 5 Off -->特別養護老人ホーム等の介護保険施設に入所することにより、他の市町村から住所を移した者は、その施設の所在する市町村の被保険者となる。"

        GoTo Lbl_Kaitou

Lbl_103004:
        ' For 103004, slots 0, 2 and 3 carry On, giving "134". The same string comes out of
        ' 103010, 103024, 103031 and 103041.
        If mm <> 103004 Then GoTo Lbl_103005
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護保険における手続について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->被保険者は、被保険者証の再交付を受けた後、失った被保険者証を発見した場合には、直ちに、発見した被保険者証を市町村に返還しなければならない。"

        Sentakusi(1) = "<!- 2 Off -->４０歳になった医療保険加入者は、その旨を市町村に届け出ることによって介護保険の第２号被保険者になる。"

        Sentakusi(2) = "<!- 3 On -->第１号被保険者は、被保険者証に記載されている氏名に変更があった場合には、市町村に届け出なければならない。"

        Sentakusi(3) = "<!- 4 On -->医療保険に加入している外国人は、６５歳になった場合は、原則として、市町村に届け出なければならない。"

        Sentakusi(4) = "<!- 5 Off -->介護保険の第２号被保険者であった者が、６５歳になり第１号被保険者となった場合には、市町村に届け出なければならない。"

        GoTo Lbl_Kaitou

Lbl_103005:
        ' For 103005 the first three slots are On, giving "123". An answer string alone does not
        ' identify a question, since 103053 and 103056 also give "123".
        If mm <> 103005 Then GoTo Lbl_103006
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護保険における特定疾病について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->第２号被保険者についての保険給付の要件となる疾病である。"

        Sentakusi(1) = "<!- 2 On -->加齢に伴って生ずる心身の変化に起因する疾病である。"

        Sentakusi(2) = "<!- 3 On -->脳血管疾患が含まれる。"

        Sentakusi(3) = "<!- 4 Off -->すべて特定疾患治療研究事業対象疾患（いわゆる難病）に含まれる。"

        Sentakusi(4) = "<!- 5 Off -->特定疾病の対象範囲は各都道府県が定める。"

        GoTo Lbl_Kaitou

Lbl_103006:
        ' For 103006 the On slots are 1, 2 and 4, so the answer is "235". A miss here jumps on to
        ' the 103007 test.
        If mm <> 103006 Then GoTo Lbl_103007
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護保険の給付の対象について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->居宅サービス計画を作成せずにサービスを利用した場合には、保険給付を受けることができない。"

        Sentakusi(1) = "<!- 2 On -->居宅サービスの利用において、居宅介護サービス費区分支給限度基準額を超えた分は全額自己負担となる。"

        Sentakusi(2) = "<!- 3 On -->福祉用具購入の利用者負担は、高額介護サービス費の対象にならない。"

        Sentakusi(3) = "<!- 4 Off -->介護保険施設の個室に、入所者の状態に合わせた手すりを取り付けた場合には、住宅改修費の対象となる。"

        Sentakusi(4) = "<!- 5 On -->短期入所生活介護の居宅介護サービス費には、入所中に提供される食費は含まれていない。"

        GoTo Lbl_Kaitou

Lbl_103007:
        ' For 103007, slots 0, 3 and 4 are On, so Kaitou becomes "145". By this point a lookup has
        ' failed six earlier tests.
        If mm <> 103007 Then GoTo Lbl_103008
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護報酬について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->介護報酬の請求は、サービス提供月ごとに翌月１０日までに行い、その翌月（サービス提供月の翌々月）末に支払いをうける。"

        Sentakusi(1) = "<!- 2 Off -->事業者・施設が介護報酬を受ける権利の消滅時効は、１０年である。"

        Sentakusi(2) = "<!- 3 Off -->生活保護法による介護扶助については、生活保護法による公費負担となるので、事業者・施設は、すべて福祉事務所長に直接請求する。"

        Sentakusi(3) = "<!- 4 On -->国民健康保険団体連合会には、介護給付費請求の審査を行うため、介護給付費等対象サービス担当者・市町村・公益の各代表者からなる介護給付費審査委員会が設置される。"

        Sentakusi(4) = "<!- 5 On -->事業者・施設が偽りや不正な行為により介護報酬の支払いを受けた場合には、市町村は当該事業者・施設に対し、４割加算した額を支払わせることができる。"

        GoTo Lbl_Kaitou

Lbl_103008:
        ' For 103008 only slots 2 and 3 are On, so the answer has two characters: "34".
        If mm <> 103008 Then GoTo Lbl_103009
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->支給限度基準額について正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->福祉用具購入費支給限度基準額は一品目１０万円である。"

        Sentakusi(1) = "<!- 2 Off -->住宅改修費支給限度基準額は年間２０万円である。"

        Sentakusi(2) = "<!- 3 On -->認知症対応型共同生活介護については、居宅介護サービス費等区分支給限度基準額が設定されていない。"

        Sentakusi(3) = "<!- 4 On -->市町村は条例により厚生労働大臣が定める居宅介護サービス費等区分支給限度基準額を上回る額を設定することができる。"

        Sentakusi(4) = "<!- 5 Off -->月の途中で要介護認定が要介護３から要介護４に変更された場合には、居宅介護サービス費等区分支給限度基準額は翌月から変更される。"

        GoTo Lbl_Kaitou

Lbl_103009:
        ' For 103009 the last three slots are On, producing "345". Questions 103026, 103029 and
        ' 103040 produce the same string.
        If mm <> 103009 Then GoTo Lbl_103010
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->指定居宅サービスの事業運営について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->訪問介護事業者は、利用者が居宅サービス計画の変更を希望した場合には、まず保険者である市町村に連絡しなければならない。"

        Sentakusi(1) = "<!- 2 Off -->訪問介護事業所のサービス提供責任者が、訪問介護計画を作成したときは、利用者からの申出があった場合に限り、その訪問介護計画を交付しなければならない。"

        Sentakusi(2) = "<!- 3 On -->事業所ごとに満たすべき人員基準が定められており、これを満たせない事業所は、指定を取り消される場合がある。"

        Sentakusi(3) = "<!- 4 On -->事業者は、利用申込者の要介護認定の申請が行われていない場合には、利用申込者の意思を踏まえ、申請が行なわれるよう必要な援助を行わなければならない。"

        Sentakusi(4) = "<!- 5 On -->福祉用具貸与事業者は、従業者に身分を明らかにする証書や名札等を携行させなければならない。"

        GoTo Lbl_Kaitou

Lbl_103010:
        ' For 103010, slots 0, 2 and 3 carry On, giving "134", identical to 103004's answer.
        If mm <> 103010 Then GoTo Lbl_103011
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->指定居宅サービス事業者について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->提供したサービス内容について、利用者からの申し出があった場合には、文書の交付や利用者の用意する手帳等に記載するなどの方法により、利用者に対して情報を提供しなければならない。"

        Sentakusi(1) = "<!- 2 Off -->事業所を新規開設してから一定の期間など利用者を確保するためにやむをえない場合には、利用者負担を徴収しなくてもよい。"

        Sentakusi(2) = "<!- 3 On -->市町村から指導や助言を受けた場合には、その内容に従って改善するとともに、市町村から求めがあれば、その改善内容を報告しなければならない。"

        Sentakusi(3) = "<!- 4 On -->利用者が正当な理由なしにサービス利用に関する指示に従わず、要介護状態等の程度を悪化させたと認める場合には意見をつけて市町村に通知しなければならない。"

        Sentakusi(4) = "<!- 5 Off -->利用者から受け取る利用料については、利用者に対する重要事項説明書の交付に代えて、事業所内に提示すれば個々に説明する必要はない。"

        GoTo Lbl_Kaitou

Lbl_103011:
        ' For 103011 only slots 2 and 4 are On, giving "35". No separator marks the gap left by
        ' slot 3.
        If mm <> 103011 Then GoTo Lbl_103012
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->指定居宅介護支援事業所について正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->事業所ごとに保険者による指定を受ける。"

        Sentakusi(1) = "<!- 2 Off -->事業所には、常勤、非常勤を問わず、管理者を置かなければならない。"

        Sentakusi(2) = "<!- 3 On -->管理者は、介護支援専門員に居宅サービス計画の作成業務を担当させる。"

        Sentakusi(3) = "<!- 4 Off -->居宅介護支援の提供により事故が発生した場合には、速やかに都道府県の介護保険審査会、市町村、利用者の家族等に連絡しなければならない。"

        Sentakusi(4) = "<!- 5 On -->利用者及びその家族の代表から文書により包括的な同意を得ていれば、サービス担当者会議で、利用者及びその家族の個人情報を用いることができる。"

        GoTo Lbl_Kaitou

Lbl_103012:
        ' For 103012 the On slots are 1, 3 and 4, so the answer is "245". A miss jumps to
        ' Lbl_103013.
        If mm <> 103012 Then GoTo Lbl_103013
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->基準該当居宅サービスについて正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->基準該当訪問介護事業所については、サービス提供責任者を置く必要はない。"

        Sentakusi(1) = "<!- 2 On -->基準該当訪問入浴介護事業所の従業者や管理者は、常勤である必要はない。"

        Sentakusi(2) = "<!- 3 Off -->通所介護の事業については、基準該当居宅サービスが定められていない。"

        Sentakusi(3) = "<!- 4 On -->基準該当短期入所生活介護事業所の利用定員は、２０人未満である。"

        Sentakusi(4) = "<!- 5 On -->基準該当福祉用具貸与事業者については、法人である必要はない。"

        GoTo Lbl_Kaitou

Lbl_103013:
        ' For 103013, slots 0, 1 and 3 are On, producing "124". A lookup reaching this test has
        ' passed twelve failed ones.
        If mm <> 103013 Then GoTo Lbl_103014
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->公的年金の老齢退職年金給付を年額１８万円以上受給する第１号被保険者については、介護保険料は、原則として、当該年金から特別徴収される。"

        Sentakusi(1) = "<!- 2 On -->長期にわたって介護保険料を滞納している第１号被保険者については、現物給付の償還払い化、保険給付の一時差止等の措置が段階的に行われる。"

        Sentakusi(2) = "<!- 3 Off -->第１号被保険者の介護保険料については、所得段階別に４段階の設定となっている。"

        Sentakusi(3) = "<!- 4 On -->各都道府県の国民健康団体連合会は、市町村から委託をうけて、事業者から介護給付費の請求を受け付け、審査・支払いを行っている。"

        Sentakusi(4) = "<!- 5 Off -->介護保険の給付や保険料に関する処分の不服については、国民健康保険団体連合会へ審査請求することができる。"

        GoTo Lbl_Kaitou

Lbl_103014:
        ' For 103014, slots 0 and 2 carry On, so Kaitou is "13".
        If mm <> 103014 Then GoTo Lbl_103015
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護保険事業計画について正しいものはどれか。2"

        Sentakusi(0) = "<!- 1 On -->厚生労働大臣は、基本指針を定め、公表する。"

        Sentakusi(1) = "<!- 2 Off -->市町村介護保険事業計画及び都道府県介護保険事業支援計画は、５年を１期とする計画であり、３年ごとに作成される。"

        Sentakusi(2) = "<!- 3 On -->市町村介護保険事業計画では、各年度の介護サービスの量の見込み等を定める。"

        Sentakusi(3) = "<!- 4 Off -->都道府県介護保険事業支援計画では、市町村ごとの保険料を定める。"

        Sentakusi(4) = "<!- 5 Off -->市町村介護保険事業計画を策定する場合には、あらかじめ都道府県知事の認可を受けなければならない。"

        GoTo Lbl_Kaitou

Lbl_103015:
        ' For 103015 the answer is "23", from slots 1 and 2. The three Off slots contribute
        ' nothing.
        If mm <> 103015 Then GoTo Lbl_103016
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->要介護認定の申請について正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->市町村は、主治の医師に意見を求める代わりに、申請者に対し主治医の診断書を申請書に添付するよう求めることができる。"

        Sentakusi(1) = "<!- 2 On -->第２号被保険者が認定の申請をする場合には、医療保険の被保険者証を提示しなければならない。"

        Sentakusi(2) = "<!- 3 On -->市町村が申請から３０日以内に認定をしない場合には、その申請をした被保険者は、申請が却下されたものとみなすことができる。"

        Sentakusi(3) = "<!- 4 Off -->認定の申請を居宅介護支援事業者が代行した場合には、認定結果はその代行者を経由して申請者に通知される。"

        Sentakusi(4) = "<!- 5 Off -->市町村は、更新認定の申請があった場合において、申請者の疾病等の状況に変化がないと認めるときは、主治の医師に意見を求めることを省略することができる。"

        GoTo Lbl_Kaitou

Lbl_103016:
        ' For 103016 only the first and last slots are On, giving "15". The digits sit side by
        ' side even though slots 1 to 3 lie between them.
        If mm <> 103016 Then GoTo Lbl_103017
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->要介護認定について正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->市町村は、介護の必要度が低下したと認める場合には、被保険者から申請がなくても、介護認定審査会の意見を聴いたうえで要介護状態区分を変更することができる。"

        Sentakusi(1) = "<!- 2 Off -->市町村は、新規認定の有効期限を１２ヵ月までの範囲とすることができる。"

        Sentakusi(2) = "<!- 3 Off -->審査及び判定は、原則として、主治の医師が出席する認定審査会で行われる。"

        Sentakusi(3) = "<!- 4 Off -->認定の内容に不服がある場合には、市町村に対し審査請求をすることができる。"

        Sentakusi(4) = "<!- 5 On -->審査及び判定は、国が作成した全国一律の認定基準に従って実施される。"

        GoTo Lbl_Kaitou

Lbl_103017:
        ' For 103017 the markers match those of 103016, so the answer is again "15".
        If mm <> 103017 Then GoTo Lbl_103018
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->認定調査について正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->心身の状況、置かれている環境、病状等について調査を行う。"

        Sentakusi(1) = "<!- 2 Off -->市町村は、指定居宅サービス事業者に委託することができる。"

        Sentakusi(2) = "<!- 3 Off -->主治の医師がいない場合には、都道府県の指定する医師の診断を受ける必要がある。"

        Sentakusi(3) = "<!- 4 Off -->申請者だけでなく、家族に対する面接も行わなければならない。"

        Sentakusi(4) = "<!- 5 On -->認定調査員は、正当な理由なしに、業務に関して知り得た個人の秘密を漏らしてはならない。"

        GoTo Lbl_Kaitou

Lbl_103018:
        ' For 103018, slots 1, 2 and 3 are On, giving "234". This block's choices are short, yet
        ' each keeps the full marker so the answer step can read it.
        If mm <> 103018 Then GoTo Lbl_103019
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護認定審査会において審査及び判定に用いられる資料として正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->要介護（要支援）認定申請書"

        Sentakusi(1) = "<!- 2 On -->主治医意見書"

        Sentakusi(2) = "<!- 3 On -->一次判定結果"

        Sentakusi(3) = "<!- 4 On -->認定調査における特記事項"

        Sentakusi(4) = "<!- 5 Off -->居宅（施設）サービス計画原案"

        GoTo Lbl_Kaitou

Lbl_103019:
        ' For 103019, slots 0 and 3 carry On, giving "14".
        If mm <> 103019 Then GoTo Lbl_103020
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護支援専門員の基本姿勢について適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->一般的に自己主張の少ない要介護者の身近な代弁者であることに留意する。"

        Sentakusi(1) = "<!- 2 Off -->要介護者が自立した生活を営むことができるよう、生活全般にわたって管理し、指示する必要がある。"

        Sentakusi(2) = "<!- 3 Off -->責任の範囲を明確にするため、介護保険適用以外のサービスにかかる実施担当者間の調整を行ってはならない。"

        Sentakusi(3) = "<!- 4 On -->居宅サービス計画の作成にあたっては、要介護者とともにその家族の意向を尊重する必要がある。"

        Sentakusi(4) = "<!- 5 Off -->要介護者に対する援助では、介護支援専門員自身が専門職として適切だと判断する内容のサービスを、優先して提供する。"

        GoTo Lbl_Kaitou

Lbl_103020:
        ' For 103020 the On slots are 0, 1 and 4, so Kaitou becomes "125".
        If mm <> 103020 Then GoTo Lbl_103021
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->居宅介護支援について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->解決すべき課題の把握に当たっては、利用者の居宅を訪問し、面接しなければならない。"

        Sentakusi(1) = "<!- 2 On -->必要なサービスが地域で不足している場合には、介護支援専門員は、当該地域におけるサービス提供体制を整備するよう、自治体等に働きかけることが望ましい。"

        Sentakusi(2) = "<!- 3 Off -->管理者は、介護支援専門員に対して、特定の事業者を居宅サービス計画に位置付けるよう指示することを禁止されているが、自らの所属する法人が行う事業については差し支えない。"

        Sentakusi(3) = "<!- 4 Off -->介護老人福祉施設を退所しようとする要介護者から居宅介護支援の依頼があった場合には、介護支援専門員は、その依頼をした要介護者の施設サービス計画を転用することができる。"

        Sentakusi(4) = "<!- 5 On -->新規に居宅サービス計画を策定した場合や要介護状態区分が２段階以上変更となった場合には、初回加算が行われる。"

        GoTo Lbl_Kaitou

Lbl_103021:
        ' For 103021 only the first two slots are On, giving "12", the same answer as 103001 and
        ' 103051.
        If mm <> 103021 Then GoTo Lbl_103022
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->居宅サービス計画の実施状況の把握（モニタリング）について正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->利用者及びその家族、居宅サービス事業者等との連絡を継続的に行う。"

        Sentakusi(1) = "<!- 2 On -->少なくとも１月に１回利用者の居宅を訪問し、利用者に面接する。"

        Sentakusi(2) = "<!- 3 Off -->居宅サービス事業者等との連絡が十分に行われている場合には、利用者との面接に代えてサービス担当者と面接することで差し支えない。"

        Sentakusi(3) = "<!- 4 Off -->少なくとも３月に１回、結果を記録する。"

        Sentakusi(4) = "<!- 5 Off -->記録は保存し、定期的に保険者に提出することとされている。"

        GoTo Lbl_Kaitou

Lbl_103022:
        ' For 103022, slots 2 and 4 are On, so the answer is "35". The long case stem changes
        ' nothing in how the answer is built.
        If mm <> 103022 Then GoTo Lbl_103023
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->Aさん（70歳）は、要介護4で、訪問介護と福祉用具貸与による車椅子のみ利用している。同居している息子夫婦から「本人は在宅生活の継続を望んでいるのだが、腰痛になるなど家族の介護負担が大変なので特別養護老人ホームに入れようかと悩んでいる」と相談を受けた。介護支援専門員の対応としてより適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->自宅を訪問してAさんが在宅生活の継続を希望していることを確認したが、専ら息子夫婦と話し合いながら居宅サービス計画の見直し内容を決定し、手続きを進めた。"

        Sentakusi(1) = "<!- 2 Off -->相談に来た息子夫婦に対し、居宅サービス、施設サービスのどちらを利用するかはAさんに選択の権利がある旨を説明して帰らせ、直接本人から今後のサービス利用に関する相談があるまで待つことにした。"

        Sentakusi(2) = "<!- 3 On -->自宅を訪問して家族の介護内容を再評価したうえで、車椅子への移乗時や介護負担の軽減を図るため、移動用リフトや入浴補助用具を利用してみることを提案した。"

        Sentakusi(3) = "<!- 4 Off -->相談を受けたその場で地域内にある特別養護老人ホームに連絡をとり、空きベットがあるホームが見つかったため、息子夫婦と話し合って入所日を決定した。"

        Sentakusi(4) = "<!- 5 On -->家族の介護負担の軽減や社会的な交流を図るため、自宅を訪問し、定期的に通所介護や短期入所生活介護を利用してみることを提案した。"

        GoTo Lbl_Kaitou

Lbl_103023:
        ' For 103023 the On slots are 0, 1 and 4, producing "125".
        If mm <> 103023 Then GoTo Lbl_103024
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->要介護認定を受けて、自宅でひとり暮らしをしているAさん（76歳）には身寄りがない。最近、認知症が進み、意思の確認が極めて困難になってきた。Aさんは自宅での生活に執着しているが、徘徊等の問題も出始めている。介護支援専門員の対応としてより適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->成年後見制度の利用について、町役場の担当者と相談を開始する。"

        Sentakusi(1) = "<!- 2 On -->当面の支援として、民生委員に相談し、近隣住民による見守り体制を作るよう働きかる。"

        Sentakusi(2) = "<!- 3 Off -->安全確保のために、町役場に施設への入所を申請する。"

        Sentakusi(3) = "<!- 4 Off -->居宅介護支援事業所の管理者に、職権でAさんの金銭管理を行うよう求める。"

        Sentakusi(4) = "<!- 5 On -->当面の支援として、認知症に関する対応について保健センターの保健師に相談する。"

        GoTo Lbl_Kaitou

Lbl_103024:
        ' For 103024, slots 0, 2 and 3 carry On, giving "134". A lookup reaching here has failed
        ' 23 earlier tests.
        If mm <> 103024 Then GoTo Lbl_103025
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->ひとり暮らしのAさん（70歳）は、極端に近隣との接触を嫌う性格であるが、近所の食料品店の店主には唯一気を許している。Aさんは要介護2であるが、居宅サービスの利用は電動ベッドの貸与のみを受け容れている。介護支援専門員は、店主が食材を配達するときに同行し玄関先で声をかける程度である。介護支援専門員の対応としてより適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->さしあたり店主から話を聞き、Aさんが心を開くにはどうしたらよいかを検討した。"

        Sentakusi(1) = "<!- 2 Off -->店主より「自分が様子をみるから静観していてほしい」と言われたので、訪問を中止した。"

        Sentakusi(2) = "<!- 3 On -->近隣より「Aさん宅は玄関先までゴミが大量に散乱しており異臭がする」という苦情が居宅介護支援事業所にあったので、市役所に連絡するとともに、今後の対応について地域包括支援センターに相談した。"

        Sentakusi(3) = "<!- 4 On -->Aさんは閉じこもりがちなので、民生委員や店主を含む近所のボランティアによる働きかけを検討した。"

        Sentakusi(4) = "<!- 5 Off -->店主より「食材の支払いが滞っている」との話があったので、検討していた訪問介護の導入について、利用者負担の支払いが困難と思われたため、当面とりやめることにした。"

        GoTo Lbl_Kaitou

Lbl_103025:
        ' 103025 is the last number of the first range. Its On slots 0, 1 and 3 give "124". A miss
        ' leads to the first block of the second range.
        If mm <> 103025 Then GoTo Lbl_103026
        Bunya = ""
        Bunya = Bunya & "介護支援分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->（現行制度に合わないため削除したほうがよい問題）Aさんは63歳のとき交通事故によって四肢麻痺が残り身体障害者手帳1級を取得し、支援費制度のホームへルプ（居宅介護）のみ利用してきた。Aさんは、65歳になったので居宅サービスを利用するため要介護認定を受けた。居宅サービス計画の策定にあたり介護支援専門員の対応としてより適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->介護保険制度における訪問介護と、支援費制度におけるホームヘルプ（居宅介護）を組合せて居宅サービス計画に位置づけた。"

        Sentakusi(1) = "<!- 2 On -->最初のサービス担当者会議に際して、Aさんの了解も得たうえで、支援費制度の利用の窓口となっていた市役所の障害福祉担当者にも出席を求めた。"

        Sentakusi(2) = "<!- 3 Off -->支援費制度におけるホームヘルプ（居宅介護）を利用する場合においても、利用者負担は１割となる旨を説明した。"

        Sentakusi(3) = "<!- 4 On -->身体状況に応じた特別な車椅子の製作が必要になった場合には、障害者自立支援法による補装具の給付について、身体障害者更正相談所に相談する。"

        Sentakusi(4) = "<!- 5 Off -->支援費制度から提供されるホームヘルプ（居宅介護）は、介護保険制度における居宅介護サービス費区分支給限度基準額に含まれる旨を説明した。"

        GoTo Lbl_Kaitou

Lbl_103026:
        ' 103026 opens the second range, so Kubun and Bunya both take the second area name. Slots
        ' 2, 3 and 4 are On, giving "345".
        If mm <> 103026 Then GoTo Lbl_103027
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->バイタルサインとは、一般に体温、血圧、尿量のことを指す。"

        Sentakusi(1) = "<!- 2 Off -->高齢者は、若年者と比較すると、一般的に疾患の症状が顕著に現れることが多い。"

        Sentakusi(2) = "<!- 3 On -->高齢者は、一過性の脳虚血、低栄養、脱水等により精神症状が現れやすい。"

        Sentakusi(3) = "<!- 4 On -->高齢者は、循環器疾患の典型的な兆候が現れにくいため、その発見や治療の開始が遅れることがある。"

        Sentakusi(4) = "<!- 5 On -->慢性気管支炎を有する高齢者は、肺炎などを契機として急激に呼吸不全を来たす場合がある。"

        GoTo Lbl_Kaitou

Lbl_103027:
        ' For 103027 the On slots are 1, 2 and 3, so the answer is "234".
        If mm <> 103027 Then GoTo Lbl_103028
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->糖尿病は、１型糖尿病と２型糖尿病に大きく分けられ、高齢者においては１型が多い。"

        Sentakusi(1) = "<!- 2 On -->慢性関節リウマチ（関節リウマチ）の症状には、日内変動を呈するものがある。"

        Sentakusi(2) = "<!- 3 On -->高齢者の大腿骨骨折は、寝たきりの主要な原因となっている。"

        Sentakusi(3) = "<!- 4 On -->尿閉を起こす原因の１つとして、薬剤の副作用がある。"

        Sentakusi(4) = "<!- 5 Off -->施設においてノルウェー疥癬が発生した場合には、症状の現れた者のみを治療すればよい。"

        GoTo Lbl_Kaitou

Lbl_103028:
        ' For 103028 only the last two slots are On, giving "45".
        If mm <> 103028 Then GoTo Lbl_103029
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->骨粗鬆症は、男性に多い。"

        Sentakusi(1) = "<!- 2 Off -->パーキンソン病の初発症状の特徴の１つとして、動作時の振戦がある。"

        Sentakusi(2) = "<!- 3 Off -->高脂血症とは、血液の中性脂肪のみが基準値以上に増加した状態をいう。"

        Sentakusi(3) = "<!- 4 On -->肺気腫や慢性気管支炎の治療中においては、感染の予防が重要である。"

        Sentakusi(4) = "<!- 5 On -->慢性腎不全の原因としては、糖尿病性腎症が多い。"

        GoTo Lbl_Kaitou

Lbl_103029:
        ' For 103029, slots 2, 3 and 4 carry On, so Kaitou is "345".
        If mm <> 103029 Then GoTo Lbl_103030
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->おむつの着用や留置カテーテルの使用は、尿意の維持に効果的である。"

        Sentakusi(1) = "<!- 2 Off -->エアマット等の活用により、褥瘡予防のための体位変換が不要となる。"

        Sentakusi(2) = "<!- 3 On -->重度の感覚障害を有する者は、褥瘡が生じやすい。"

        Sentakusi(3) = "<!- 4 On -->脳卒中後遺症者は、咀嚼や嚥下の機能に障害が残ることがある。"

        Sentakusi(4) = "<!- 5 On -->嚥下の機能に障害を有する者は、脱水症状、栄養障害、嚥下性肺炎等を起こすことがある。"

        GoTo Lbl_Kaitou

Lbl_103030:
        ' A lookup for 103030 reaches this test after 29 failed ones. Slots 1, 2 and 3 are On,
        ' giving "234".
        If mm <> 103030 Then GoTo Lbl_103031
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->失語症と構音障害は、高次脳機能障害である。"

        Sentakusi(1) = "<!- 2 On -->日常生活動作や手段的日常生活動作の援助においては、直接的な訓練だけでなく、自助具や福祉用具の活用、環境整備も重要である。"

        Sentakusi(2) = "<!- 3 On -->廃用症候群は、過度の安静や長期臥床など適切なケアやリハビリテーションが行われなかったことにより二次的に発生する。"

        Sentakusi(3) = "<!- 4 On -->長期臥床後の座位訓練においては、起立性低血圧の生じる可能性に留意する。"

        Sentakusi(4) = "<!- 5 Off -->ADLとは、一般的には、炊事、洗濯、掃除等の家事や、金銭管理等をいう。"

        GoTo Lbl_Kaitou

Lbl_103031:
        ' For 103031, slots 0, 2 and 3 are On, producing "134".
        If mm <> 103031 Then GoTo Lbl_103032
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->口腔の３つの大きな機能は、咀嚼、嚥下、発音である。"

        Sentakusi(1) = "<!- 2 Off -->MRSA（メチシリン耐性黄色ブドウ球菌）の保菌者に対しては、施設や在宅において隔離してケアを行う必要がある。"

        Sentakusi(2) = "<!- 3 On -->誤嚥性肺炎は、口腔咽頭粘膜において繁殖した病原菌を多量に含む喀痰や唾液を反復して微少吸引することにより、発生する場合がある。"

        Sentakusi(3) = "<!- 4 On -->高齢者は、加齢に伴い唾液分泌機能が低下する。"

        Sentakusi(4) = "<!- 5 Off -->高齢者は、加齢により生理・生体機能が低下しているので、薬剤の副作用が起こりにくい。"

        GoTo Lbl_Kaitou

Lbl_103032:
        ' For 103032 the On slots are 0, 3 and 4, so the answer is "145".
        If mm <> 103032 Then GoTo Lbl_103033
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->口腔ケアについて適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->口腔ケアを適切に行うためには、口腔の状態だけでなく、要介護者の歯磨き、義歯の着脱、義歯清掃の自立度等についても評価を行う。"

        Sentakusi(1) = "<!- 2 Off -->高齢者は歯と歯の隙間が大きくなるので、むし歯になりにくい。"

        Sentakusi(2) = "<!- 3 Off -->歯磨きは細かい作業なので、要介護者本人に任せず、介護者が行うことが望ましい。"

        Sentakusi(3) = "<!- 4 On -->消毒・殺菌作用のある含嗽剤（がんそうざい）を使用する口腔清掃より、歯ブラシ等を使用するブラッシングのほうが清掃効果が高い。"

        Sentakusi(4) = "<!- 5 On -->義歯の清掃は少なくとも１日に１回は行う。"

        GoTo Lbl_Kaitou

Lbl_103033:
        ' For 103033, slots 0, 1 and 3 carry On, giving "124".
        If mm <> 103033 Then GoTo Lbl_103034
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->高齢者の栄養管理について適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->高齢者によくみられる低栄養状態として、蛋白質・エネルギー低栄養状態（PEM）がある。"

        Sentakusi(1) = "<!- 2 On -->過剰な投薬は、食欲不振を招くことがある。"

        Sentakusi(2) = "<!- 3 Off -->蛋白質摂取状態の指標としては、グロブリンの値がよく用いられる。"

        Sentakusi(3) = "<!- 4 On -->低栄養状態は、褥瘡の原因となる。"

        Sentakusi(4) = "<!- 5 Off -->嚥下障害等により食事の経口摂取ができない間は、入院治療が必須である。"

        GoTo Lbl_Kaitou

Lbl_103034:
        ' For 103034 only slots 0 and 2 are On, so Kaitou becomes "13".
        If mm <> 103034 Then GoTo Lbl_103035
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->Aさん（78歳）は、高血圧症で通院中である。訪問介護事業所から「昨日までは問題がなかったが、今朝、訪問介護員が訪問したところ、財布がない、盗まれた、などと言いながら部屋の中をうろうろし、状況にそぐわない言動がある」との連絡があった。介護支援専門員の対応としてより適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->Aさんの最近の日常生活や身体の状況等について、家族から詳しく聞く。"

        Sentakusi(1) = "<!- 2 Off -->１０日後に予約している病院受診時に検査してもらうように、家族に助言する。"

        Sentakusi(2) = "<!- 3 On -->せん妄を疑い、すぐに主治の医師に相談する。"

        Sentakusi(3) = "<!- 4 Off -->すぐに通所介護の利用を検討する。"

        Sentakusi(4) = "<!- 5 Off -->すぐに老人性認知症疾患療養病棟を紹介する。"

        GoTo Lbl_Kaitou

Lbl_103035:
        ' For 103035 the On slots are 1, 3 and 4, producing "245".
        If mm <> 103035 Then GoTo Lbl_103036
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->脳梗塞を発症した後の対応について適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->再発の可能性が高いので、発症後１ヵ月は絶対安静である。"

        Sentakusi(1) = "<!- 2 On -->安静状態を保つことで、拘縮や筋萎縮が起こることがある。"

        Sentakusi(2) = "<!- 3 Off -->後期高齢者の場合は、リハビリテーションの適応にはならない。"

        Sentakusi(3) = "<!- 4 On -->自分では動かせない場合でも、関節可動域訓練を開始することはできる。"

        Sentakusi(4) = "<!- 5 On -->再発防止のために血圧管理等を行う。"

        GoTo Lbl_Kaitou

Lbl_103036:
        ' For 103036, slots 0 and 3 are On, giving "14".
        If mm <> 103036 Then GoTo Lbl_103037
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->Aさん（68歳）は、2年前から慢性腎不全のため自宅で寝たきりの生活を送っている。入浴の援助について適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->訪問入浴サービスの提供にあたっては、主治の医師の指示を得ることが望ましい。"

        Sentakusi(1) = "<!- 2 Off -->腹膜透析を行っている場合には、入浴は不可である。"

        Sentakusi(2) = "<!- 3 Off -->褥瘡がある場合には、入浴により末梢血流量が増加し、症状が悪化するため、入浴は避ける。"

        Sentakusi(3) = "<!- 4 On -->急な発熱や血圧の上昇がみられる場合には、入浴を中止することがある。"

        Sentakusi(4) = "<!- 5 Off -->入浴後は発汗による水分減少があるので、必ず十分な水分補給を行う。"

        GoTo Lbl_Kaitou

Lbl_103037:
        ' For 103037, slots 1, 3 and 4 carry On, so the answer is "245".
        If mm <> 103037 Then GoTo Lbl_103038
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->訪問リハビリテーションについて正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->医療機関においては、主に急性期のリハビリテーションを目的とし、介護保険においては主に回復期のリハビリテーションを目的としている。"

        Sentakusi(1) = "<!- 2 On -->要支援者に対しては、要介護状態になることの予防に重点が置かれたリハビリテーションを中心に行なう。"

        Sentakusi(2) = "<!- 3 Off -->訪問看護ステーションから理学療法士や作業療法士または言語聴覚士が訪問する場合は、訪問リハビリテーションに該当する。"

        Sentakusi(3) = "<!- 4 On -->退院または退所後の在宅生活における自立性の向上を図るため、一定の要件の下、訪問リハビリテーションを行なった場合は、介護報酬が加算される。"

        Sentakusi(4) = "<!- 5 On -->指定を受けられるのは、病院、診療所または介護老人保健施設に限られる。"

        GoTo Lbl_Kaitou

Lbl_103038:
        ' For 103038 only slots 2 and 4 are On, giving "35".
        If mm <> 103038 Then GoTo Lbl_103039
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->通所リハビリテーションについて正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->要介護４以上の者は、身体機能の回復が見込めないため利用できない。"

        Sentakusi(1) = "<!- 2 Off -->通所リハビリテーション計画は、介護支援専門員の指示に基づき各職種が共同して作成する。"

        Sentakusi(2) = "<!- 3 On -->通所リハビリテーション費には、栄養マネジメント加算、入浴介助加算等が認められる。"

        Sentakusi(3) = "<!- 4 Off -->通所リハビリテーション費の個別リハビリテーションマネジメント加算は、理学療法のみが対象となる。"

        Sentakusi(4) = "<!- 5 On -->通所リハビリテーション費の延長加算は、所要時間が８時間以上の場合に認められる。"

        GoTo Lbl_Kaitou

Lbl_103039:
        ' For 103039 the On slots are 0, 3 and 4, producing "145".
        If mm <> 103039 Then GoTo Lbl_103040
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護老人保健施設について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->計画担当介護支援専門員は、入所者の施設サービス計画を作成する。"

        Sentakusi(1) = "<!- 2 Off -->介護保健施設サービス費は、医師・薬剤師及び看護・介護職員の配置割合により格差を設けている。"

        Sentakusi(2) = "<!- 3 Off -->介護老人保健施設の在宅ケアを支援する機能として、短期入所生活介護、通所リハビリテーションがある。"

        Sentakusi(3) = "<!- 4 On -->計画担当介護支援専門員は、入所者が居宅において日常生活を営むことができるかどうかについて定期的に検討し、その内容等を記録しなければならない。"

        Sentakusi(4) = "<!- 5 On -->介護老人保健施設を退所し、引き続き介護療養型医療施設に入院した場合には、介護報酬上、退所前連携加算は算定できない。"

        GoTo Lbl_Kaitou

Lbl_103040:
        ' 103040 is the last number of the second range. Slots 2, 3 and 4 are On, giving "345". A
        ' miss moves on to the third range.
        If mm <> 103040 Then GoTo Lbl_103041
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護療養型医療施設について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->介護療養型医療施設の利用者には、介護老人保健施設の利用者より要介護度の軽い者が多い。"

        Sentakusi(1) = "<!- 2 Off -->介護療養型医療施設の指定は、原則として、病室単位で行われる。"

        Sentakusi(2) = "<!- 3 On -->計画担当介護支援専門員は、定期的に入院患者に面接しなければならない。"

        Sentakusi(3) = "<!- 4 On -->計画担当介護支援専門員は、施設サービス計画の作成にあたり、サービス担当者会議の開催、担当者に対する照会等により、担当者から意見を求めなければならない。"

        Sentakusi(4) = "<!- 5 On -->指定を受けられるのは、療養病棟を有する病院・診療所、老人性認知症疾患療養病棟である。"

        GoTo Lbl_Kaitou

Lbl_103041:
        ' 103041 opens the third range, the five-question one. Slots 0, 2 and 3 carry On, so the
        ' answer is "134".
        If mm <> 103041 Then GoTo Lbl_103042
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野総合"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->加齢の影響を受けやすい臨床検査指標として適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->経口糖負荷試験による値"

        Sentakusi(1) = "<!- 2 Off -->血小板"

        Sentakusi(2) = "<!- 3 On -->クレアチニンクリアランス"

        Sentakusi(3) = "<!- 4 On -->肺活量"

        Sentakusi(4) = "<!- 5 Off -->GOT"

        GoTo Lbl_Kaitou

Lbl_103042:
        ' For 103042 only slots 2 and 4 are On, giving "35".
        If mm <> 103042 Then GoTo Lbl_103043
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野総合"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->認知症高齢者について適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->日本における認知症のほとんどは、脳血管性認知症である。"

        Sentakusi(1) = "<!- 2 Off -->アルツハイマー型認知症は、片麻痺、知覚障害、言語障害を高頻度に伴う。"

        Sentakusi(2) = "<!- 3 On -->認知症高齢者への療法的アプローチとしては、回想法やリアリティ・オリエンテーション等がある。"

        Sentakusi(3) = "<!- 4 Off -->認知症高齢者に対する介護において、最も困難な問題となるのは、ADLの低下である。"

        Sentakusi(4) = "<!- 5 On -->グループホームにおけるケアは、生活の継続性や日常の生活感覚を保つうえで、有効とされている。"

        GoTo Lbl_Kaitou

Lbl_103043:
        ' For 103043 the first and last slots are On, producing "15".
        If mm <> 103043 Then GoTo Lbl_103044
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野総合"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->インスリンの自己注射を行っている場合には、食事摂取量の低下による低血糖に留意する。"

        Sentakusi(1) = "<!- 2 Off -->人工透析には、大きく分けて血液透析と腹膜透析があり、このうち在宅で一般的に行われているのは血液透析である。"

        Sentakusi(2) = "<!- 3 Off -->要介護者が通常の食事摂取量を確保できない場合には、成分栄養経管栄養療法を積極的に導入する。"

        Sentakusi(3) = "<!- 4 Off -->在宅酸素療法は、在宅人工呼吸療法の一種である。"

        Sentakusi(4) = "<!- 5 On -->救命処置における「心肺蘇生のABC」とは、気道確保、人工呼吸、体外心マッサージをいう。"

        GoTo Lbl_Kaitou

Lbl_103044:
        ' For 103044, slots 2 and 3 carry On, so Kaitou is "34".
        If mm <> 103044 Then GoTo Lbl_103045
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野総合"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護保険の給付の対象となる訪問看護として正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->７０歳。頚髄損傷。排尿障害のために導尿を必要としており、家族に不安があるため訪問看護を希望している。"

        Sentakusi(1) = "<!- 2 Off -->６７歳。末期の悪性腫瘍。最期を家で過ごしたいと、訪問看護を希望している。"

        Sentakusi(2) = "<!- 3 On -->７２歳。脳出血で右麻痺。リハビリテーションの結果退院したが、高血圧もあるため訪問看護を希望している。"

        Sentakusi(3) = "<!- 4 On -->６０歳。初老期における認知症。介護老人保健施設から対所して在宅での生活となるが、家族に不安があり訪問看護を希望している。"

        Sentakusi(4) = "<!- 5 Off -->７４歳。特定施設入居者生活介護を利用中。喘息のコントロールのために訪問看護を希望している。"

        GoTo Lbl_Kaitou

Lbl_103045:
        ' 103045 closes the third range. Its On slots 1, 3 and 4 give "245". A miss jumps to the
        ' first block of the fourth range.
        If mm <> 103045 Then GoTo Lbl_103046
        Bunya = ""
        Bunya = Bunya & "保健医療サービス分野総合"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->介護保険の給付対象となる居宅療養管理指導として正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->褥瘡のある利用者に対し、看護師が訪問してその処置を行った。"

        Sentakusi(1) = "<!- 2 On -->脳卒中後遺症がある利用者に対し、歯科医師の指示に基づき、看護師が訪問してむし歯予防のためのブラッシング指導を行った。"

        Sentakusi(2) = "<!- 3 Off -->義歯が合わず咀嚼がうまくできない利用者に対し、歯科医師が訪問して義歯の調整を行った。"

        Sentakusi(3) = "<!- 4 On -->嚥下困難のため流動食を摂取している利用者に対し、医師の指示に基づき、管理栄養士が訪問して栄養指導を行った。"

        Sentakusi(4) = "<!- 5 On -->医師が、褥瘡のある利用者の居宅を訪問し、訪問介護事業者に対し、介護方法についての情報提供を行った。"

        GoTo Lbl_Kaitou

Lbl_103046:
        ' 103046 opens the fourth range. Slots 2 and 3 are On, giving "34".
        If mm <> 103046 Then GoTo Lbl_103047
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->援助困難者への対応として適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->サービスに対する誤解を招くことを防ぐため、専門用語を用いて情報の提供を行うことが望ましい。"

        Sentakusi(1) = "<!- 2 Off -->認知症に伴う徘徊等により、家族が耐えがたい苦痛を被っている場合には、介護支援専門員は自らの職権により入院させることができる。"

        Sentakusi(2) = "<!- 3 On -->信頼関係が築けない相手に対しては、距離を置いて接することが有効な場合がある。"

        Sentakusi(3) = "<!- 4 On -->まず、相手の態度や感情を無条件に受け入れ、相手の置かれた状況に理解を示すことが重要である。"

        Sentakusi(4) = "<!- 5 Off -->利用者と家族の間の問題を調整することは、信頼関係の崩壊を招くもととなるので行うべきではない。"

        GoTo Lbl_Kaitou

Lbl_103047:
        ' For 103047 the On slots are 1 and 2, so the answer is "23".
        If mm <> 103047 Then GoTo Lbl_103048
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->面接場面におけるコミュニケーションについて適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->言語的なコミュニケーションが中心であり、非言語的なコミュニケーションから得られる情報は少ない。"

        Sentakusi(1) = "<!- 2 On -->伝えたい情報や提案が誤解なく相手に伝わっているかどうかを確認しながら、面接を進めることが必要である。"

        Sentakusi(2) = "<!- 3 On -->相手のコミュニケーション能力に応じて、イラスト、写真、文字盤等の多様な表現方法を活用することが有効である。"

        Sentakusi(3) = "<!- 4 Off -->最初から問題を絞り込んで、イエス・ノーで答えられるような形式の質問をすることが有効である。"

        Sentakusi(4) = "<!- 5 Off -->面接場所、椅子の配置、面接者の服装等の外的な条件は重要ではない。"

        GoTo Lbl_Kaitou

Lbl_103048:
        ' For 103048, slots 0, 1 and 4 carry On, producing "125".
        If mm <> 103048 Then GoTo Lbl_103049
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->WHOの国際生活機能分類（ICF）について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->生活機能を心身機能・身体構造（生物レベル）、活動（個人レベル）、参加（社会レベル）の３つの階層構造でとらえている。"

        Sentakusi(1) = "<!- 2 On -->障害というマイナス面よりも、生活機能というプラス面を重視している。"

        Sentakusi(2) = "<!- 3 Off -->活動や参加を制約している心身機能・身体構造（生物レベル）の改善を優先している。"

        Sentakusi(3) = "<!- 4 Off -->生活機能に影響する背景因子として、環境因子と個人因子があるが、特に個人因子に着目している点に特徴がある。"

        Sentakusi(4) = "<!- 5 On -->個人の活動を、日常生活の中で実際に行っている「実行状況」（している活動）と、ADL等の活動向上訓練等によって引き出すことができた「能力」（できる活動）に区別している。"

        GoTo Lbl_Kaitou

Lbl_103049:
        ' For 103049 only slots 1 and 4 are On, giving "25".
        If mm <> 103049 Then GoTo Lbl_103050
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->要介護2の義父（78歳）を自宅で介護しているAさん（42歳）が、初めて相談に訪れた。Aさんとは事前に電話で話をしており、現在は介護サービスを利用していないこと、強い負担感があり介護の継続が困難であること、できれば施設への入所を希望することなどを訴えていた。今回の相談面接を行う際の介護支援専門員の対処としてより適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->Aさんの話を聞き始める前に、施設は待機者の多く利用が困難な場合があることや、できれば居宅サービスを利用した方がよいことを伝えた。"

        Sentakusi(1) = "<!- 2 On -->電話でのやりとりを踏まえ、Aさんの抱える問題を整理したうえで、相談を開始した。"

        Sentakusi(2) = "<!- 3 Off -->客観的な事実や経過の聞き取りを中心に行い、Aさんの持っている負担感などの感情的な訴えには触れなかった。"

        Sentakusi(3) = "<!- 4 Off -->Aさんの考え方や行動について、まず社会的通念や常識に基づいて評価し、誤っている点については、説明し明らかにした。"

        Sentakusi(4) = "<!- 5 On -->Aさんとの相談の後に、義父の状態や意向を確認するため、Aさんの自宅を訪問し、義父と面接する旨約束した。"

        GoTo Lbl_Kaitou

Lbl_103050:
        ' For 103050 the On slots are 0, 3 and 4, so Kaitou becomes "145".
        If mm <> 103050 Then GoTo Lbl_103051
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->訪問介護について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->介護支援専門員は、居宅サービス計画に生活援助中心型の訪問介護を位置付ける場合には、生活援助中心型の算定理由を記載しなければならない。"

        Sentakusi(1) = "<!- 2 Off -->サービス提供責任者は、既に居宅サービス計画が利用者に交付されている場合には、訪問介護計画を利用者に交付する必要はない。"

        Sentakusi(2) = "<!- 3 Off -->「通院等のための乗車又は降車の介護が中心である場合」介護報酬には、移送にかかる経費（運賃）が含まれている。"

        Sentakusi(3) = "<!- 4 On -->嚥下困難者のための流動食など特定の専門的配慮をもって行われる調理は、身体介護に含まれる。"

        Sentakusi(4) = "<!- 5 On -->利用者が使用しない居室の掃除は、介護保険による生活援助の範囲外である。"

        GoTo Lbl_Kaitou

Lbl_103051:
        ' For 103051 the first two slots are On, giving "12".
        If mm <> 103051 Then GoTo Lbl_103052
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->通所介護を居宅サービス計画に位置付ける際の考え方として適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->利用者本人の自立支援とともに、家族の介護負担の軽減を図ることも目的として、通所介護の利用を組み入れることができる。"

        Sentakusi(1) = "<!- 2 On -->利用者の状況や意向を踏まえて、毎日の通所介護の利用を組み入れることもできる。"

        Sentakusi(2) = "<!- 3 Off -->通所介護は１日を通じた包括的なサービスであり、その利用があった日は訪問系のサービスを利用できない。"

        Sentakusi(3) = "<!- 4 Off -->通所介護における機能訓練の内容は事業所によってさまざまであるため、介護支援専門員は、その内容を把握する必要はない。"

        Sentakusi(4) = "<!- 5 Off -->通所では入浴介助や食事の提供は必須なので、それらの利用を居宅サービス計画で明確にする必要はない。"

        GoTo Lbl_Kaitou

Lbl_103052:
        ' For 103052, slots 0, 1 and 4 carry On, producing "125".
        If mm <> 103052 Then GoTo Lbl_103053
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->福祉用具について適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->介護負担の軽減は、福祉用具の利用目的の１つである。"

        Sentakusi(1) = "<!- 2 On -->車椅子の利用にあたっては、廃用症候群が生じないように留意する。"

        Sentakusi(2) = "<!- 3 Off -->ティルト機能やリクライニング機能が付いた車椅子は、貸与種目に含まれない。"

        Sentakusi(3) = "<!- 4 Off -->T字杖（いわゆる一本杖）は、貸与種目に含まれる。"

        Sentakusi(4) = "<!- 5 On -->ポータブルトイレは、乗り降り方法、排泄時の姿勢などを考慮して機種を選択する。"

        GoTo Lbl_Kaitou

Lbl_103053:
        ' For 103053 the first three slots are On, so the answer is "123".
        If mm <> 103053 Then GoTo Lbl_103054
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->住宅改修について適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->段差の解消は、転倒事故等を防止して、生活動作の基本である移動を容易にする効果がある。"

        Sentakusi(1) = "<!- 2 On -->手すりの取付けに付帯して必要となる住宅改修については、保険給付の対象となる。"

        Sentakusi(2) = "<!- 3 On -->住宅改修の支給申請の際には、住宅改修が必要な理由書をあわせて提出しなければならない。"

        Sentakusi(3) = "<!- 4 Off -->段差解消機の取付けにかかる工事の費用は、住宅改修費の支給対象となる。"

        Sentakusi(4) = "<!- 5 Off -->住宅改修費の支給は、要介護状態にかかわらず同一年度に１回である。"

        GoTo Lbl_Kaitou

Lbl_103054:
        ' For 103054, slots 0, 1 and 3 are On, giving "124".
        If mm <> 103054 Then GoTo Lbl_103055
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->特定施設入居者生活介護について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->要介護認定を受けた入所者は、特定施設入居者生活介護に代えて、訪問介護や通所介護等の居宅サービスを利用できる。"

        Sentakusi(1) = "<!- 2 On -->有料老人ホームは介護付、住宅型、健康型の３種類に分けられ、介護付においては、特定施設入居者生活介護が提供される。"

        Sentakusi(2) = "<!- 3 Off -->居宅サービス計画に基づいてサービスが提供される。"

        Sentakusi(3) = "<!- 4 On -->指定特定施設入居者生活介護事業者は、入居及び特定施設入居者生活介護の提供について、文書により利用者と契約を締結しなければならない。"

        Sentakusi(4) = "<!- 5 Off -->おむつ代や日常生活上の便宜に要する費用は、徴収できない。"

        GoTo Lbl_Kaitou

Lbl_103055:
        ' For 103055 the On slots are 1, 3 and 4, producing "245".
        If mm <> 103055 Then GoTo Lbl_103056
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->認知症対応型共同生活介護（グループホーム）について適切なものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->テレビ鑑賞は、高齢者が好むので、余暇活動として最もよい。"

        Sentakusi(1) = "<!- 2 On -->日常生活の中で、今の時間や出来事、あるいは思い出を引き出すようにすることが望ましい。"

        Sentakusi(2) = "<!- 3 Off -->利用者の安全確保のため、外出を伴う地域の活動等への参加は控える。"

        Sentakusi(3) = "<!- 4 On -->食事の用意等を利用者と従業者が共同作業として行う際には、従業者は利用者の身についている「手続き記憶」を活用できるように配慮する。"

        Sentakusi(4) = "<!- 5 On -->事業者自身が介護の質の評価を行うとともに、定期的に外部の者による評価を受けなければならない。"

        GoTo Lbl_Kaitou

Lbl_103056:
        ' For 103056, slots 0, 1 and 2 carry On, giving "123", the same as 103005 and 103053.
        If mm <> 103056 Then GoTo Lbl_103057
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->ユニット型介護老人福祉施設について正しいものはどれか。３つ選べ。"

        Sentakusi(0) = "<!- 1 On -->生活単位と介護単位を一致させたケア（ユニットケア）を行うことに特徴がある。"

        Sentakusi(1) = "<!- 2 On -->全室個室が原則であり、１ユニットの入居定員は概ね１０名以下とされている。"

        Sentakusi(2) = "<!- 3 On -->ユニットケアにおいては、自立的な日常生活を営むことを支援する観点から、入居者の日常生活上の活動への援助が過剰なものとならないようにする必要がある。"

        Sentakusi(3) = "<!- 4 Off -->ユニットケアを提供することに伴い必要となる居住費は、入居者から徴収してはならない。"

        Sentakusi(4) = "<!- 5 Off -->介護報酬は、従来の介護老人福祉施設とは別体系となっており、相対的に低い額となっている。"

        GoTo Lbl_Kaitou

Lbl_103057:
        ' For 103057 only the first and last slots are On, so the answer is "15".
        If mm <> 103057 Then GoTo Lbl_103058
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->（新作問題）地域包括支援センターについて適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->法人でない者は地域包括支援センターを設置できない。"

        Sentakusi(1) = "<!- 2 Off -->小規模保険者が共同で設置することは認められない。"

        Sentakusi(2) = "<!- 3 Off -->中立・公正な運営の確保のため、都道府県単位で地域包括支援センター運営協議会を設置する。"

        Sentakusi(3) = "<!- 4 Off -->指定介護予防支援事業を行う地域包括支援センターが指定介護予防サービス事業者も兼ねることは原則として禁じられている。"

        Sentakusi(4) = "<!- 5 On -->①保健師又は地域ケア・地域保健等の経験のある看護師、②社会福祉士、③主任介護支援専門員を置くことが原則となる。"

        GoTo Lbl_Kaitou

Lbl_103058:
        ' For 103058 the markers match those of 103057, giving "15" again.
        If mm <> 103058 Then GoTo Lbl_103059
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->（新作問題）地域支援事業について適切なものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 On -->家族介護教室の開催や認知症高齢者見守り事業は、任意事業に含まれる。"

        Sentakusi(1) = "<!- 2 Off -->ひとり暮らしの高齢者以外は、介護予防事業の対象とならない。"

        Sentakusi(2) = "<!- 3 Off -->指定居宅介護支援事業者は包括的支援事業の中心的な役割を担うことが期待されている。"

        Sentakusi(3) = "<!- 4 Off -->利用者負担に対する資金の貸付事業が含まれている。"

        Sentakusi(4) = "<!- 5 On -->介護予防事業の財源の５０%は公費で、残りの５０%は第１号被保険者と第２号被保険者の保険料で賄われる。"

        GoTo Lbl_Kaitou

Lbl_103059:
        ' For 103059, slots 0, 3 and 4 are On, producing "145". A miss here reaches the final
        ' test, whose own miss ends the call.
        If mm <> 103059 Then GoTo Lbl_103060
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->フォーマルなサービスとインフォーマルなサポート（サービス）について適切なものはどれか。3"

        Sentakusi(0) = "<!- 1 On -->介護支援専門員は、フォーマルなサービスだけでなく、インフォーマルなサポート（サービス）も活用して要介護者等を支援する必要がある。"

        Sentakusi(1) = "<!- 2 Off -->近隣の住民が相互に善意で行う助け合い活動は、フォーマルなサービスといえる。"

        Sentakusi(2) = "<!- 3 Off -->居宅介護サービス費区分支給限度基準額を上回るサービスは、インフォーマルなサポート（サービス）といえる。"

        Sentakusi(3) = "<!- 4 On -->インフォーマルなサポート（サービス）は、一般的にフォーマルなサービスに比べ柔軟な対応が可能である。"

        Sentakusi(4) = "<!- 5 On -->フォーマルなサービスは、一般的にインフォーマルなサポート（サービス）に比べ安定的な提供が可能である。"

        GoTo Lbl_Kaitou

Lbl_103060:
        ' The last block sends any unmatched number straight to the exit. Answer building and the
        ' page are skipped, and the returned value stays "?".
        If mm <> 103060 Then GoTo Lbl_end
        ' A lookup for 103060 has failed 59 tests before reaching here. Slots 2 and 4 carry On, so
        ' Lbl_Kaitou builds "35".
        Bunya = ""
        Bunya = Bunya & "福祉サービス分野"
        c_2003_kaigo_sien = Bunya
        If com = 2 Then GoTo Lbl_end

        Mondai = "<! 0 ->生活保護と介護保険制度の関連について正しいものはどれか。２つ選べ。"

        Sentakusi(0) = "<!- 1 Off -->生活保護受給者である被保険者の要介護度は福祉事務所で判定されるため、介護保険法による要介護認定は必要ない。"

        Sentakusi(1) = "<!- 2 Off -->生活保護受給者である被保険者は、介護保険料の支払を免除されている。"

        Sentakusi(2) = "<!- 3 On -->介護保険施設に入所している生活保護受給者の日常生活費は、生活扶助の対象となる。"

        Sentakusi(3) = "<!- 4 Off -->介護保険施設の入所者に対する介護扶助には、食費は含まない。"

        Sentakusi(4) = "<!- 5 On -->指定居宅介護支援事業所が生活保護受給者に対して居宅介護支援を行う場合には、原則として、生活保護法による指定をあわせて受ける必要がある。"

        GoTo Lbl_Kaitou

' Only the closing jump of a matched block reaches this label. Area-only calls and unmatched
' numbers have already gone to Lbl_end.
Lbl_Kaitou:

        ' Reset on every call. A block with no "On" marker yields an empty string for both the
        ' return value and Siken_Kotae.
        Kaitou = ""

        ' A choice counts as correct when "On" appears anywhere in its string, so choice text must
        ' not contain those letters outside the marker. "Off" never matches. The digit appended
        ' comes from the array slot, not from the number written inside the marker.
        If InStr(Sentakusi(0), "On") > 0 Then
            ' Slot 0 is tested first, so when it is On its "1" leads the string.
            Kaitou = Kaitou + "1"
        End If

        If InStr(Sentakusi(1), "On") > 0 Then
            Kaitou = Kaitou + "2"
        End If

        If InStr(Sentakusi(2), "On") > 0 Then
            ' For 103008 this is the first test that succeeds, so "3" starts its answer "34".
            Kaitou = Kaitou + "3"
        End If

        If InStr(Sentakusi(3), "On") > 0 Then
            Kaitou = Kaitou + "4"
        End If

        If InStr(Sentakusi(4), "On") > 0 Then
            ' Slot 4 is tested last, so its "5" closes the string, as in "135" for 103002.
            Kaitou = Kaitou + "5"
        End If

        ' This replaces the area name set earlier. From here on, the return value is the answer
        ' string.
        c_2003_kaigo_sien = Kaitou

        ' Example: question 103001 marks choices 1 and 2, giving "12". Question 103003 marks 2, 3
        ' and 4, giving "234". Digits run in ascending order with no separators.
        Siken_Kotae = Kaitou

        ' Answer-only mode stops before the page is built, so Siken_naiyo keeps the previous
        ' question's page.
        If com = 3 Then GoTo Lbl_end

        ' 表示 開始
Lbl_Hyouji:

        ' St is passed by value, so this overwrite never reaches the caller, and whatever the
        ' caller passed is discarded. The page leaves only through the return value and
        ' Siken_naiyo.
        St = ""

        ' The title element is empty, so the visible page comes entirely from Mondai and the five
        ' choices.
        St = St & "<html><head><title></title></head><body>" & vbCrLf

        ' The font, bold and paragraph tags opened here are closed in reverse order on the closing
        ' line, so all question text shows bold at size 4.
        St = St & "<font face=""ＭＳ ゴシック"" size=4><B><p class=MsoNormal>" & vbCrLf

        ' The CSS rule is wrapped in <!-- and -->, which CSS parsers skip as tokens, so the 150%
        ' line height still applies to body.
        St = St & "<style type=" & Chr(34) & "text/css" & Chr(34) & "> <!-- " & "body " & "{line-height : 150% ; }" & " --> </style>" & vbCrLf

        ' A full-width space indents the stem. Its leading marker is hidden, so the stem text
        ' itself opens the visible line.
        St = St & "　" & Mondai & vbCrLf

        St = St & "<BR>" & vbCrLf
        ' The ordered list numbers its items 1 to 5 by itself. The numbers written inside the
        ' hidden markers are never what the reader sees.
        St = St & "<ol>" & vbCrLf
        ' List items follow slot order, so the numbers shown by the list match the answer digits.
        St = St & "<li>　" & Sentakusi(0) & vbCrLf
        ' No </li> tags are written. HTML ends each item at the next <li> or at </ol>, so the list
        ' still holds exactly five items.
        St = St & "<li>　" & Sentakusi(1) & vbCrLf
        St = St & "<li>　" & Sentakusi(2) & vbCrLf
        St = St & "<li>　" & Sentakusi(3) & vbCrLf
        St = St & "<li>　" & Sentakusi(4) & vbCrLf
        St = St & "</ol>" & vbCrLf
        ' The trailing break and full-width space leave blank room after the list before the tags
        ' close.
        St = St & "<BR>　" & vbCrLf

        ' This line closes the tags opened near the top, in reverse order, and ends the document.
        St = St & "</p></B></font></body></html>" & vbCrLf

        ' In this mode the page replaces the answer string as the return value. A caller that
        ' needs the digits reads Siken_Kotae, which was set just before.
        c_2003_kaigo_sien = St

        ' Only the full-page mode updates this field.
        Siken_naiyo = St

        ' 表示 終了

' Every exit ends here: area-only mode, an unmatched number and answer-only mode.
Lbl_end:

        ' The caller gets the value last assigned: the area name for com 2, the digits for com 3,
        ' the page for any other com, or "?" for an unmatched number.
        Exit Function
    End Function
End Module
