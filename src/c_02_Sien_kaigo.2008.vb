Partial Module c_02_Sien_kaigo
    ''' <summary>
    ''' Looks up one question of the 2008 paper by mm, from 108001 to 108060. com = 2 returns the
    ''' subject area, com = 3 returns the answer key, and any other com returns the whole question
    ''' as an HTML page. Each result is also written to Siken_Kubun, Siken_Kotae or Siken_naiyo, but
    ''' only on the paths that reach that step. An mm outside the range returns "" for every com.
    ''' </summary>
    Public Function c_2008_kaigo_sien(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        ' Ch_data(4) declares five slots, 0 to 4, one per choice. Slot i holds choice i + 1.
        Dim Ch_data(4) As String
        ' Sh_bun_data holds two things in turn. First it holds the subject label. After the answer
        ' key is built it is cleared and reused to assemble the HTML page, so any label logic must
        ' finish before that reuse.
        Dim Sh_bun_data As String
        ' Mondai is assigned only inside a matching question block. It is read only at the
        ' page-building step, which a call can reach only through one of those blocks.
        Dim Mondai As String

        ' The caller gets this empty default when mm matches no question and com is not 2. Mondai
        ' is assigned only inside a matching block.
        c_2008_kaigo_sien = ""
        ' Clearing it here means an mm outside all four ranges leaves the label, Siken_Kubun and
        ' the com = 2 result as "".
        Sh_bun_data = ""
        ' The four ranges cover 108001 to 108060 without overlap, holding 25, 15, 5 and 15
        ' questions. A number outside all of them leaves the label empty.
        If mm >= 108001 And mm <= 108025 Then
            Sh_bun_data = "介護支援分野"
        End If
        ' Each range test is a separate If, not ElseIf. The ranges do not overlap, so at most one
        ' of the four assigns, and their order does not change the result.
        If mm >= 108026 And mm <= 108040 Then
            Sh_bun_data = "保健医療サービス分野"
        End If
        ' Questions 108041 to 108045 get their own label here, but their per-question blocks below
        ' write "保健医療サービス分野". Only this range label reaches Siken_Kubun and the com = 2 result, so
        ' a label change for these five must be made here.
        If mm >= 108041 And mm <= 108045 Then
            Sh_bun_data = "保健医療サービス分野総合"
        End If
        ' 108060 is the upper bound of the last range and also the highest number with a block
        ' below. 108061 or higher gets no label and no question.
        If mm >= 108046 And mm <= 108060 Then
            Sh_bun_data = "福祉サービス分野"
        End If
        ' This is set before the com = 2 exit so the category-only call still gets a result.
        ' Siken_Kubun is written for every com, and holds "" for an unknown mm.
        c_2008_kaigo_sien = Sh_bun_data
        ' Nothing has been tested against individual questions yet, so Siken_Kubun gets the range
        ' label on every path. That includes com = 3 and full-page calls, not only com = 2.
        Siken_Kubun = Sh_bun_data

        ' With com = 2 the function ends here. None of the per-question blocks run, and
        ' Siken_Kotae and Siken_naiyo keep whatever they held before.
        If com = 2 Then
            ' Lbl_end sits directly before End Function. This jump therefore returns whatever
            ' c_2008_kaigo_sien holds at that moment, here the range label.
            GoTo Lbl_end
        End If

        ' Every block below has the same shape: the subject label, the stem in Mondai behind "<! 0
        ' ->", five choices in Ch_data, then a jump to the answer-key step. The blocks are tested
        ' in order and the first match jumps away, so each mm value may appear in only one block.
        If mm = 108001 Then
            ' Clearing Sh_bun_data before appending makes the block's label stand alone. Otherwise
            ' it would be appended to the range label that Sh_bun_data still holds from the range
            ' tests.
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            ' This return value is always replaced later by the answer key and, unless com = 3, by
            ' the HTML page after that.
            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The "<! 0 ->" prefix starts with "<!". An HTML renderer reads that as a declaration
            ' up to the first ">", so the prefix does not appear in the page.
            Mondai = "<! 0 ->介護保険制度の実施状況について次のうち適切なものはどれか。２つ選べ。"
            ' The tag "<!- n On -->" marks a correct choice and "<!- n Off -->" a wrong one. The
            ' key is built by searching the whole string for "On", so the choice text itself must
            ' not contain "On". "Off" never matches. Under the default binary comparison the
            ' search is case-sensitive. The slot position, not n, decides which digit is emitted.
            Ch_data(0) = "<!- 1 Off -->家庭介護力の低下が影響し、平成１２年度から平成１７年度の施設サービス利用者の伸び率は、居宅サービス利用者の伸び率を上回っている。"
            ' The On and Off words sit inside the tag and not in the visible text. Moving a tag
            ' between slots changes the key digits, but editing the wording after "-->" does not.
            Ch_data(1) = "<!- 2 Off -->平成１７年度を境に第１号被保険者数が第２号被保険者数を上回ったので、平成１８年に、持続可能な制度とするための大幅な改訂が行われた。"
            ' This is the first slot flagged On, so the key starts with "3". The Off tags on slots
            ' 0 and 1 add nothing before it.
            Ch_data(2) = "<!- 3 On -->要介護度別の増加率を平成１２年度末と平成１７年度末で比較すると、要支援又は要介護１の認定を受けた者が大幅に増加している。"
            Ch_data(3) = "<!- 4 Off -->居宅サービス利用者数よりも施設サービス利用者が多いのは、要介護度が重くなる７５歳以上の高齢者数が著しく増加しているためである。"
            ' Choices 3 and 5 are flagged On, which gives the key "35" for 108001. That matches
            ' the two choices the stem asks for.
            Ch_data(4) = "<!- 5 On -->制度創設以来平成１７年度までを通じて、要介護５の認定を受けた者は、要支援又は要介護の認定を受けた者全体の１割程度を占めている。"
            ' This skips the remaining tests and goes to build the key from this block's five
            ' choices and its stem.
            GoTo Lbl_Kaitou
        End If
        If mm = 108002 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Slots 0 and 1 carry On, so the key search appends "1" and then "2", giving "12" for
            ' this choose-two question.
            Mondai = "<! 0 ->次の記述のうち正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->８５歳以上のおよそ２人に１人が、要支援または要介護の認定を受けている。"
            Ch_data(1) = "<!- 2 On -->要支援又は要介護の認定を受けた者のいる世帯の約５割が、単独世帯又は核家族世帯である。"
            Ch_data(2) = "<!- 3 Off -->郡部の過疎化の進展により高齢者を都市部に呼び寄せる傾向が強まった結果、２０００年以降は、高齢者の子との同居率がやや高まってきた。"
            Ch_data(3) = "<!- 4 Off -->自宅で高齢者の介護をしている者は、５割以上が働き盛りの年代の者で、介護のために退職する女性が多いことが社会問題となっている。"
            Ch_data(4) = "<!- 5 Off -->女性は平均寿命が長いため要介護状態になりやすいことから、介護者の過半数は男性が占めている。"
            ' Without this jump, control would fall through the remaining tests, none of which
            ' match, and reach Exit Function. The key and the page would then never be built for
            ' this question.
            GoTo Lbl_Kaitou
        End If
        If mm = 108003 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' This stem asks for three choices, and the flags on 1, 4 and 5 give the key "145".
            Mondai = "<! 0 ->介護保険制度における市町村（市町村長を含む）の役割として正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->住所地特例に該当する被保険者の資格管理"
            Ch_data(1) = "<!- 2 Off -->第２号被保険者の保険料率の設定"
            Ch_data(2) = "<!- 3 Off -->居宅サービス事業者の指定の更新"
            Ch_data(3) = "<!- 4 On -->地域包括支援センターの設置"
            Ch_data(4) = "<!- 5 On -->都道府県知事が介護保険施設の指定を行う際の意見提出"
            GoTo Lbl_Kaitou
        End If
        If mm = 108004 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Only slots 1 and 4 are flagged On, so the key is "25". Each digit is the slot index
            ' plus one, whatever n the tag itself carries.
            Mondai = "<! 0 ->介護保険制度について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->第１号被保険者に係る保険料率は、市長村間格差が生じないよう都道府県の承認を必要とする。"
            Ch_data(1) = "<!- 2 On -->市町村は、居宅介護サービス費等区分支給限度基準額について、厚生労働大臣が定める基準額を超える基準額を設定することができる。"
            Ch_data(2) = "<!- 3 Off -->市町村は、居宅サービス事業者に対して立入検査をすることはできない。"
            Ch_data(3) = "<!- 4 Off -->介護支援専門員の登録に関する事務は、国が指定した法人が行う。"
            Ch_data(4) = "<!- 5 On -->第２号被保険者負担率は、国が定める。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108005 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The stem is worded in the negative, but the On flag still marks the choices to pick.
            ' Slots 0, 2 and 3 give "134", three digits for a choose-three stem.
            Mondai = "<! 0 ->介護保険の被保険者とならないものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->生活保護法による救護施設の入所者"
            Ch_data(1) = "<!- 2 Off -->６５歳以上の生活保護受給者"
            Ch_data(2) = "<!- 3 On -->児童福祉法による重症心身障害施設の入所者"
            Ch_data(3) = "<!- 4 On -->日本に国籍を持つが、海外に長期滞在しており、日本に住民票が無いもの"
            Ch_data(4) = "<!- 5 Off -->被保険者資格の取得の届出をしていない６５歳未満の医療保険加入者"
            GoTo Lbl_Kaitou
        End If
        If mm = 108006 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' On at slots 2 and 3 gives the key "34". The three Off slots around them add nothing.
            Mondai = "<! 0 ->保険給付について正しいのはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->地域密着型介護予防サービスの種類には、介護予防特定施設入居者生活介護が含まれる。"
            Ch_data(1) = "<!- 2 Off -->市町村特別給付は介護認定審査会の意見により、市町村が独自に定める。"
            Ch_data(2) = "<!- 3 On -->特例居宅介護サービス費の支給は、償還払いである。"
            Ch_data(3) = "<!- 4 On -->居宅療養管理指導は、居宅介護サービス費等区分支給限度基準額が適用されない。"
            Ch_data(4) = "<!- 5 Off -->居宅介護福祉用具購入費の支給は、現物給付化されている。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108007 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Slots 0, 2 and 4 are On, so the search appends 1, 3 and 5 in that order and returns
            ' "135".
            Mondai = "<! 0 ->利用者負担について正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->住宅改修費の支給に係る利用者負担は、高額介護サービス費の支給の対象とならない。"
            Ch_data(1) = "<!- 2 Off -->施設介護サービス費には、居住に要する費用が含まれる。"
            Ch_data(2) = "<!- 3 On -->市町村民税世帯非課税者は、特定入所者介護サービス費の支給対象である。"
            Ch_data(3) = "<!- 4 Off -->居宅介護支援に係る利用者負担についても、低所得者の減免がある。"
            Ch_data(4) = "<!- 5 On -->介護保険施設であっても、利用者負担を受領するときは、領収書を交付する。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108008 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The three On flags on choices 1, 2 and 4 give "124". That matches the three picks
            ' the stem asks for.
            Mondai = "<! 0 ->事業者及び施設の指定について正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->都道府県知事が特定施設入居者生活介護の指定を行うときは、関係市町村長の意見を求めなければならない。"
            Ch_data(1) = "<!- 2 On -->保険薬局は、別段の申し出がない限り、居宅療養管理指導の指定があったものとみなされる。"
            Ch_data(2) = "<!- 3 Off -->介護老人保健施設は、別段の申し出がない限り、居宅療養管理指導の指定があったものとみなされる。"
            Ch_data(3) = "<!- 4 On -->指定介護療養型医療施設である病院は、医療法上の開設許可を受けていなければならない。"
            Ch_data(4) = "<!- 5 Off -->指定介護予防支援業者の指定は、地域包括支援センター設置者の申請によるため、更新を要しない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108009 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The flags on 1, 2 and 4 give the key "124".
            Mondai = "<! 0 ->介護保険制度における住所地特例の適用があるものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->養護老人ホーム"
            Ch_data(1) = "<!- 2 On -->介護老人保健施設"
            Ch_data(2) = "<!- 3 Off -->認知症対応共同生活介護（グループホーム）"
            Ch_data(3) = "<!- 4 On -->特定施設"
            Ch_data(4) = "<!- 5 Off -->地域密着型介護老人福祉施設"
            GoTo Lbl_Kaitou
        End If
        If mm = 108010 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Choices 1, 3 and 5 are flagged On, which builds the key "135".
            Mondai = "<! 0 ->介護保険事業計画について正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->厚生労働大臣は、介護保険事業計画の基本指針を定め、又はこれらを変更するに当たっては、総務大臣その他関係行政機関の長に協議しなければならない。"
            Ch_data(1) = "<!- 2 Off -->都道府県介護保険事業支援計画は、都道府県老人福祉計画及び医療計画と一体のものとして、作成されなければならない。"
            Ch_data(2) = "<!- 3 On -->市町村介護保険事業計画は、３年を１期として定める。"
            Ch_data(3) = "<!- 4 Off -->市町村介護保険事業計画の策定や変更については、都道府県に意見を求める必要はない。"
            Ch_data(4) = "<!- 5 On -->都道府県介護保険事業支援計画では、介護給付等対象サービス事業及び地域支援事業従事者の確保又は資質の向上に資する事業を定めなければならない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108011 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' This stem is identical to the one for 108002. Blocks are told apart only by mm, so
            ' repeated stem text causes no conflict. The flags on 4 and 5 give "45".
            Mondai = "<! 0 ->次の記述のうち正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->介護保険の法定給付に要する公費負担のうち国庫負担は、すべての都道府県に対して一律に交付される。"
            Ch_data(1) = "<!- 2 Off -->第２号被保険者の保険料負担分は、社会保険診療報酬支払基金から各都道府県に介護給付費交付金として交付される。"
            Ch_data(2) = "<!- 3 Off -->第１号被保険者の保険料率は、各市町村のサービス供給見込量等を踏まえて、毎年設定しなければならない。"
            Ch_data(3) = "<!- 4 On -->市町村は、特別な理由がある者に対し、条例により、保険料の減免や徴収猶予を行うことができる。"
            Ch_data(4) = "<!- 5 On -->普通徴収による介護保険料は、市町村から委託を受けたコンビニエンスストアで支払うこともできる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108012 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' On at choices 3 and 4 gives "34".
            Mondai = "<! 0 ->地域支援事業について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->家族介護支援事業は、包括的支援事業に含まれる。"
            Ch_data(1) = "<!- 2 Off -->総合相談・支援事業は、任意事業である。"
            Ch_data(2) = "<!- 3 On -->包括的支援事業を委託する場合は、全体を一括して行わなければならない。"
            Ch_data(3) = "<!- 4 On -->老人介護支援センターの設置者は、包括的支援事業の実施を受託できる。"
            Ch_data(4) = "<!- 5 Off -->介護給付等費用適正化事業は、必須事業である。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108013 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Choices 2, 4 and 5 carry On, so the key is "245". A leading 1 is missing because
            ' slot 0 is Off.
            Mondai = "<! 0 ->国民健康保険団体連合会について正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->都道府県の委託を受けて、介護報酬の審査・支払い業務を行っている。"
            Ch_data(1) = "<!- 2 On -->介護給付費請求書の審査を行うため、介護給付費審査委員会を設置する。"
            Ch_data(2) = "<!- 3 Off -->利用者からの苦情を受け付け、サービス提供事業者に対する指導・助言及び立入検査を行う。"
            Ch_data(3) = "<!- 4 On -->介護給付審査委員会は、それぞれ同数の介護給付等対象サービス担当者代表委員、市町村代表委員及び公益代表委員により構成される。"
            Ch_data(4) = "<!- 5 On -->介護サービスの提供事業や介護保険施設の運営を行うことができる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108014 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The flags on 2 and 5 give "25", two digits for a choose-two stem.
            Mondai = "<! 0 ->介護サービス情報の公表制度について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->市町村長は、調査事務を指定調査機関に行わせることができる。"
            Ch_data(1) = "<!- 2 On -->指定調査機関は、調査を受ける事業者から調査手数料を徴収できる。"
            Ch_data(2) = "<!- 3 Off -->指定情報公表センターは、情報公表事務に係る手数料は徴収できない。"
            Ch_data(3) = "<!- 4 Off -->公表されるべき項目に、苦情対応の取組状況は含まれない。"
            Ch_data(4) = "<!- 5 On -->介護サービス事業者が情報公表のための報告等の命令に従わないときは、指定の取消もあり得る。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108015 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Only the last two slots are On, so the first three checks add nothing and the key is
            ' "45".
            Mondai = "<! 0 ->要介護認定について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->新規認定の有効期間は原則６月間であるが、市町村が介護認定審査会の意見に基づき必要と認める場合には、１年間の範囲内で定める期間とすることができる。"
            Ch_data(1) = "<!- 2 Off -->市町村から審査判定業務の委託を受けた都道府県は、介護認定審査会を設置するとともに、認定調査を実施しなければならない。"
            Ch_data(2) = "<!- 3 Off -->市町村が要介護認定を行ったときは、介護認定審査会の意見を介護支援専門員に通知しなければならない。"
            Ch_data(3) = "<!- 4 On -->市町村は、新規認定及び更新認定に係る調査を指定市町村事務受託法人に委託することができる。"
            Ch_data(4) = "<!- 5 On -->認定を受けた被保険者は、有効期間満了日前でも、要介護状態区分変更の認定を申請することができる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108016 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Choices 2, 3 and 5 are On, giving "235".
            Mondai = "<! 0 ->要介護認定について正しいのはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->特定疾病には、進行性筋ジストロフィー症が含まれている。"
            Ch_data(1) = "<!- 2 On -->要介護認定の効力は、その申請のあった日にさかのぼって生じる。"
            Ch_data(2) = "<!- 3 On -->介護認定審査会の委員の定数は、市町村の条例により定める。"
            Ch_data(3) = "<!- 4 Off -->要介護認定等基準時間には、輸液の管理等の医療関連行為に要する時間は含まれない。"
            Ch_data(4) = "<!- 5 On -->地域密着型介護老人福祉施設には、申請手続きの代行が認められている。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108017 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The flags on 1 and 5 give "15". Key digits need not be adjacent, because every slot
            ' is tested independently.
            Mondai = "<! 0 ->居宅介護支援サービスの開始過程について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->介護支援専門員は、介護支援専門員証を携行し、利用者又はその家族から求められたときはこれを提示しなければならない。"
            Ch_data(1) = "<!- 2 Off -->介護支援専門員が要援護高齢者を発見した場合には、直ちに要介護認定のための調査を行わなければならない。"
            Ch_data(2) = "<!- 3 Off -->介護支援専門員が要援護高齢者に対して要介護認定を受けることを勧めることは利益誘導に当たることから禁じられている。"
            Ch_data(3) = "<!- 4 Off -->介護支援専門員は、家族で十分介護を担うことができると判断した場合には、要介護認定の申請の申し出があっても、その申請を代行してはならない。"
            Ch_data(4) = "<!- 5 On -->指定居宅介護支援事業者は、居宅介護支援を求められたときは、被保険者証によって要介護認定の有無等を確かめなければならない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108018 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' On at choices 3 and 5 gives "35".
            Mondai = "<! 0 ->ケアマネジメントのあり方について、より適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->介護支援専門員は、サービス利用者とその世帯のプライバシーに深く関与するので、家族や友人と同様の立場で活動しなければならない。"
            Ch_data(1) = "<!- 2 Off -->家族は常に利用者本人の生活に影響を与えるので、介護サービス計画には利用者と同居家族の承諾が必要である。"
            Ch_data(2) = "<!- 3 On -->利用者本位を基本としつつも、家族の健康面も課題分析（アセスメント）しておくことが求められる。"
            Ch_data(3) = "<!- 4 Off -->予防・リハビリテーションの視点は、要支援状態を軽減する予防給付において重要であるが、介護給付の課題分析（アセスメント）には必要とされない。"
            Ch_data(4) = "<!- 5 On -->適切な介護サービス計画を作成するため、サービス優先アプローチからニーズ優先アプローチへの転換が求められている。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108019 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The three On flags on 2, 3 and 5 give "235".
            Mondai = "<! 0 ->介護老人福祉施設における介護支援専門員の役割・機能について正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->生活相談員と兼ねることはできない。"
            Ch_data(1) = "<!- 2 On -->施設サービス計画の作成は、計画担当介護支援専門員が行う。"
            Ch_data(2) = "<!- 3 On -->入所者が円滑に在宅復帰できるよう支援することが重要である。"
            Ch_data(3) = "<!- 4 Off -->計画担当介護支援専門員は、居宅介護支援と同様に月１回モニタリングを行い、その結果を記録しなくてはならない。"
            Ch_data(4) = "<!- 5 On -->施設サービス計画は基本計画であるので、個別機能訓練計画については、それとの整合性をもたせるようにしなければならない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108020 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Choices 3 and 5 are On, so the key is "35".
            Mondai = "<! 0 ->介護予防支援について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->指定介護予防支援事業所は、一人以上の介護支援専門員を置かなければならない。"
            Ch_data(1) = "<!- 2 Off -->指定介護予防支援事業所の管理者は、介護支援専門員でなければならない。"
            Ch_data(2) = "<!- 3 On -->指定介護予防支援事業所の管理者は、地域包括支援センターの職務に従事することもできる。"
            Ch_data(3) = "<!- 4 Off -->介護予防支援の留意点として、保健師による問題発見と指導の重点化が規定されている。"
            Ch_data(4) = "<!- 5 On -->指定介護予防支援事業所の職員は、保健師、介護支援専門員、社会福祉士に限られない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108021 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The flags on 3, 4 and 5 give the key "345".
            Mondai = "<! 0 ->介護予防サービス計画について正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->指定介護予防支援事業者は、介護予防の効果を最大限に発揮するよう、主として筋力向上を目指した介護予防サービス計画を策定しなければならない。"
            Ch_data(1) = "<!- 2 Off -->介護予防サービス計画原案については、利用者が要介護状態にはないため、口頭での同意が認められている。"
            Ch_data(2) = "<!- 3 On -->介護予防サービス計画で定めた期間が終了するときは、その計画の目標の達成状況について評価しなければならない。"
            Ch_data(3) = "<!- 4 On -->介護予防サービス計画には、住民の自発的な活動によるサービスの利用も含めて位置付けるよう努めなければならない。"
            Ch_data(4) = "<!- 5 On -->介護予防サービス計画に介護予防短期入所生活介護及び介護予防短期入所療養介護を位置付ける場合には、それらの利用日数が要支援認定の有効期間のおおむね半数を超えないようにしなければならない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108022 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The stem repeats the one for 108020. The key comes only from the flags here, and
            ' choices 1 and 2 give "12".
            Mondai = "<! 0 ->介護予防支援について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->利用者の居宅を訪問しない月において、利用者に面接ができない場合には、電話等により利用者との連絡を実施しなければならない。"
            Ch_data(1) = "<!- 2 On -->少なくともサービスの提供を開始する月の翌月から起算して３月に１回は、居宅で利用者に面接しなければならない。"
            Ch_data(2) = "<!- 3 Off -->指定介護予防サービス事業者が利用者の心身の状況を把握していれば、その担当職員は、利用者との居宅での面接や連絡を実施しなくてもよい。"
            Ch_data(3) = "<!- 4 Off -->課題分析（アセスメント）の領域には、健康管理は含まれているが、運動及び移動は含まれていない。"
            Ch_data(4) = "<!- 5 Off -->利用者が多い場合には、課題分析（アセスメント）は、指定介護予防支援事業者において利用者及びその家族に面接して行ってもよい。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108023 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' On at slots 2 and 3 gives the key "34".
            Mondai = "<! 0 ->サービス担当者会議について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->居宅介護支援事業所は、担当する利用者の要支援認定の更新時に、サービス担当者会議の開催について地域包括支援センターの意見を求めなければならない。"
            Ch_data(1) = "<!- 2 Off -->介護予防支援の場合には、保健師の指導の下、地域包括支援センターで開催するのが原則である。"
            Ch_data(2) = "<!- 3 On -->介護予防支援の場合には、担当職員は、サービス担当者会議を開催し、介護予防サービス計画の原案について、専門的見地からの意見を求めることとされている。"
            Ch_data(3) = "<!- 4 On -->利用者が要支援状態区分の変更の認定を受けた場合には、サービス担当者会議を開催するのが原則である。"
            Ch_data(4) = "<!- 5 Off -->サービス担当者会議の参加者には、インフォーマルな支援の担当者は含まれない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108024 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' The key search looks only at the five Ch_data strings and never at Mondai. The
            ' length and content of this scenario stem therefore cannot affect the key, which is
            ' "34".
            Mondai = "<! 0 ->民生委員から、「高齢で認知症と思われる母親と長男の2人暮らしの世帯で、長男がほとんど家におらず、介護放棄の状態のようで心配だ。」と地域包括支援センターに相談があった。センターの社会福祉士が長男と面接すると、「長期出張が多いが、母親は大丈夫だから余計な手を出さないでくれ。」と激しく拒絶された。センターの当面の対応として、より適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->長男の許可がなければ訪問もできないので、相談に来た民生委員にもしばらく家庭を訪問しないようお願いした。"
            Ch_data(1) = "<!- 2 Off -->センターの主任介護支援専門員から、その家庭の近くの居宅介護支援事業所に対し、虐待のおそれがあるから居宅介護支援を直ちに開始するよう指示した。"
            Ch_data(2) = "<!- 3 On -->長男の拒絶が強く、センターだけの力では限界があると判断し、急遽、地域ケア会議を開催することとした。"
            Ch_data(3) = "<!- 4 On -->万が一留守中に何かあると心配だから、センター職員に家庭を訪問させてほしいと、長男への説得を試みた。"
            Ch_data(4) = "<!- 5 Off -->警察に巡回を依頼した。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108025 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "介護支援分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' This scenario stem also contains a Latin capital and digits. Mondai is not searched,
            ' so they do not matter, and the flags on 2, 4 and 5 give "245".
            Mondai = "<! 0 ->認知症で人工透析を受けているAさん（85歳、女性）は、長男夫婦と同居し、訪問介護や通所介護を利用しながら、長男の病弱な妻の介護により日常生活を維持してきた。認知症の症状がさらに悪化し、日々の介護や定期的な通院が困難になったため、長男から施設入所の相談が介護支援専門員にあった。介護支援専門員の対応として、より適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->人工透析患者を受け入れる介護保険施設に空きがなかったことを長男夫婦に報告し、当面は静観することとした。"
            Ch_data(1) = "<!- 2 On -->人工透析患者を受け入れる介護保険施設がなかったため、そのまま在宅生活が継続できるかどうかについて、地域包括支援センターに助言を求めた。"
            Ch_data(2) = "<!- 3 Off -->主治医に相談せずに、知り合いの人工透析患者を入院させてくれる病院を紹介した。"
            Ch_data(3) = "<!- 4 On -->長男夫婦を含めたサービス担当者会議を開催し、今後の方針を検討した。"
            Ch_data(4) = "<!- 5 On -->人工透析患者を受け入れる介護保険施設がなかったため、長男の妻の介護負担を軽減するための当面の方法について、居宅介護支援事業所内で検討した。"
            GoTo Lbl_Kaitou
        End If
        ' This is the first block of the second range. Here the block's own label and the range
        ' label are the same text.
        If mm = 108026 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Choices 1 and 5 are flagged On, giving "15".
            Mondai = "<! 0 ->次の記述のうち、適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->脱水は、摂食不良や下痢、発熱のほか、高血糖や消化管出血でも起こる。"
            Ch_data(1) = "<!- 2 Off -->廃用症候群の予防のためには、疾患の状態にかかわらず、利き手の運動を増強することが必要である。"
            Ch_data(2) = "<!- 3 Off -->トイレまでの歩行に介助が必要な高齢者の場合には、夜間はベッド上で臥床のまま排便できるように下剤を使用する。"
            Ch_data(3) = "<!- 4 Off -->経管栄養法を導入した場合には、経口から食事を摂取してはならない。"
            Ch_data(4) = "<!- 5 On -->高齢者のてんかんの原因としては、脳血管障害が多い。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108027 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"

            c_2008_kaigo_sien = Sh_bun_data

            If com = 2 Then
                GoTo Lbl_end
            End If

            ' Some choice texts here hold Latin capitals, such as the abbreviations in slots 2 and
            ' 3. None contains "On", so only the tags decide the key, which is "23".
            Mondai = "<! 0 ->次の記述のうち適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->異型狭心症では、発作が起きていない場合でも心電図異常を示すことが多い。"
            Ch_data(1) = "<!- 2 On -->骨粗鬆症は、ステロイド剤の使用によっても生じる。"
            Ch_data(2) = "<!- 3 On -->筋萎縮性側索硬化症（ALS）では、眼球運動は末期まで保たれる。"
            Ch_data(3) = "<!- 4 Off -->CRP（C反応性蛋白）は、悪性腫瘍では減少することが多い。"
            Ch_data(4) = "<!- 5 Off -->血清中のグロブリン値は、栄養状態を評価する最もよい指標である。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108028 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 1, 3 and 5 give "135", three digits for a choose-three stem.
            Mondai = "<! 0 ->次の記述のうち適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->インスリンの在宅自己注射をしている者の意識障害は、低血糖ばかりでく高血糖でも引き起こされる。"
            Ch_data(1) = "<!- 2 Off -->気管切開を行い、気管カニューレを使用する場合には、全く発声ができなくなる。"
            Ch_data(2) = "<!- 3 On -->肝硬変における腹水の貯留の評価には、腹囲や体重の測定が役立つ。"
            Ch_data(3) = "<!- 4 Off -->糖尿病の三大合併症は、網膜症、腎症、下肢の壊疽である。"
            Ch_data(4) = "<!- 5 On -->腎不全の場合には、摂取エネルギー量を十分確保する。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108029 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            Mondai = "<! 0 ->薬剤と副作用の組み合わせについて、より適切なものはどれか。３つ選べ。"
            ' The dashes only separate the drug from its side effect in the displayed text. They
            ' contain no "On", so the flags alone decide the key, here "345".
            Ch_data(0) = "<!- 1 Off -->抗不安薬--------------血圧上昇"
            Ch_data(1) = "<!- 2 Off -->降圧薬----------------唾液分泌の亢進"
            Ch_data(2) = "<!- 3 On -->抗うつ薬--------------眠気"
            Ch_data(3) = "<!- 4 On -->抗パーキンソン病薬----口渇"
            Ch_data(4) = "<!- 5 On -->消炎鎮痛薬------------食欲不振"
            GoTo Lbl_Kaitou
        End If
        If mm = 108030 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' On at choices 2 and 5 gives "25". Choice 2 contains Latin capitals but no "On".
            Mondai = "<! 0 ->次の記述のうち適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->インスリンの自己注射は、血糖をコントロールしやすく、食事摂取量に留意する必要がないため、糖尿病の高齢者や家族の負担が少ない。"
            Ch_data(1) = "<!- 2 On -->膀胱留置カテーテルを挿入している高齢者に尿路感染が疑われる場合、血液検査の主要な指標としては、CRP（C反応性蛋白）や白血球数が挙げられる。"
            Ch_data(2) = "<!- 3 Off -->在宅酸素療法により、慢性呼吸不全の高齢者の症状は改善され、その治癒も可能となる。"
            Ch_data(3) = "<!- 4 Off -->人工呼吸器を装着している場合には、機器の取り扱いや管理が複雑となるので、外出ができなくなる。"
            Ch_data(4) = "<!- 5 On -->がんの疼痛管理に当たっては、本人、家族、医師、看護師等が十分に話し合いをした上で、本人の状況に適した方法を実施し、その効果を評価する。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108031 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 2, 3 and 4 are On, so the key is "234".
            Mondai = "<! 0 ->認知症について適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->アルツハイマー病では、さ細なことで涙を流したり、怒ったりする情動失禁がみられやすい。"
            Ch_data(1) = "<!- 2 On -->認知症は、臨床症状とCTスキャン、MRI（核磁気共鳴画像）の所見などをもとに診断される。"
            Ch_data(2) = "<!- 3 On -->認知症発症の二次的要因には、加齢による感覚器の機能低下、入院や転居、家族との離死別などがある。"
            Ch_data(3) = "<!- 4 On -->居宅介護サービス計画では、認知症高齢者の意思や希望をくみ取り、潜在的能力を引き出すことが求められる。"
            Ch_data(4) = "<!- 5 Off -->アルツハイマー病の予防のためには、生活習慣病である脳血管性疾患への対策を行うことが必須である。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108032 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 1, 2 and 5 give "125".
            Mondai = "<! 0 ->ターミナルケアについて適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->鎮痛薬のモルヒネを使用する場合には、嘔気や嘔吐、便秘などの副作用の対策を行う。"
            Ch_data(1) = "<!- 2 On -->在宅での症状緩和が図れない場合には、一時的な入院による対応を検討する必要がある。"
            Ch_data(2) = "<!- 3 Off -->痛みの訴えは、身体的な要因によるものであるため、医療処置のみで対応できる。"
            Ch_data(3) = "<!- 4 Off -->死が間近に迫り本人の意識が低下し始めた場合には、聴覚も消失するので、語りかけや声かけを行う意味はない。"
            Ch_data(4) = "<!- 5 On -->在宅における家族への死の教育の目標は、家族の不安を解消しながら、同伴者として最後までそばに寄り添うことを可能にすることである。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108033 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 2, 4 and 5 carry On, giving "245".
            Mondai = "<! 0 ->次の記述のうち適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->国際生活機能分類（ICF）における生活機能の３つのレベルとは、①心身機能・身体構造、②活動、③介護である。"
            Ch_data(1) = "<!- 2 On -->療養通所介護では、サービスの提供を行っているときに利用者の病状の急変が生じた場合に備えて、主治医とともに対応策を策定しておかなければならない。"
            Ch_data(2) = "<!- 3 Off -->総義歯や気管切開を行っている高齢者では、口腔ケアの必要性は少ない。"
            Ch_data(3) = "<!- 4 On -->高齢者の入浴に際しては、入浴前後の血圧の変動に注意し、浴室と脱衣室の温度差を少なくする。"
            Ch_data(4) = "<!- 5 On -->高齢者が地域のサークル活動などに積極的に参加し、閉じこもらないようにすることは、介護予防の観点から重要である。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108034 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Only the first two slots are On, so the key is "12". The Latin letters in choice 1
            ' do not form "On".
            Mondai = "<! 0 ->高齢者の在宅医療について適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->自己腹膜灌流法（CAPD）による人工透析は、在宅での管理が可能であり、血液透析に比べて通院回数が少なくてすむ。"
            Ch_data(1) = "<!- 2 On -->気管カニューレを挿入している場合には、急激な呼吸状態の変化が予測されるため、気管切開部の管理を十分に行い、適切に吸引を実施し、喀痰の状態などを観察する。"
            Ch_data(2) = "<!- 3 Off -->在宅で人工呼吸器を使用している場合には、装着者の不安を避けるため、作動が正常であればアラームは解除しておく。"
            Ch_data(3) = "<!- 4 Off -->胃ろうのバルーンカテーテルが自然抜去しているのを発見した際は、ろう孔が自然に閉鎖するのを確認した上で、主治医、又は訪問看護師に連絡する。"
            Ch_data(4) = "<!- 5 Off -->在宅中心静脈栄養を行っている場合には、ポートの針交換は、感染予防のため必ず医療機関に入院して行う。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108035 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' On at choices 2 and 3 gives "23".
            Mondai = "<! 0 ->排泄について適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->尿失禁は、全て医療的治療を要する。"
            Ch_data(1) = "<!- 2 On -->トイレまでの移動が間に合わない場合には、排泄の自立を図るため、ポータブルトイレの使用は有効である。"
            Ch_data(2) = "<!- 3 On -->尿意がハッキリしていない場合には、本人の排泄間隔に合わせて、まず昼間から排尿誘導（トイレ誘導）を始める。"
            Ch_data(3) = "<!- 4 Off -->尿失禁は、脱水症状を引き起こす。"
            Ch_data(4) = "<!- 5 Off -->認知症高齢者は知的機能が低下しているので、排尿誘導（トイレ誘導）は時間を決めて行う。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108036 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 1, 3 and 5 give "135".
            Mondai = "<! 0 ->次の記述のうち適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->陰部は汚れやすいので、放置すると褥瘡や皮膚炎、尿路感染症などの原因となる。"
            Ch_data(1) = "<!- 2 Off -->義歯は汚れやすいので、取り外しのできる場合には、少なくとも一日一回は熱湯消毒する。"
            Ch_data(2) = "<!- 3 On -->手は汚れやすく感染源となりうるので、インフルエンザ予防のためにも、手洗いの励行が推奨される。"
            Ch_data(3) = "<!- 4 Off -->膀胱留置カテーテル使用中は、尿路感染を予防するため、毎日膀胱洗浄を行う。"
            Ch_data(4) = "<!- 5 On -->老化に伴う乾燥した皮膚には、かゆみが出現し、さらに皮脂欠乏性湿疹が生じる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108037 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 2 and 5 are On, giving "25".
            Mondai = "<! 0 ->介護予防サービスについて正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->介護予防訪問看護においては、利用者の心身の状況が維持されている場合は、必ずしも主治医に対して介護予防訪問看護報告書を提出する必要はない。"
            Ch_data(1) = "<!- 2 On -->指定介護予防通所リハビリテーション事業所は、利用者の病状の急変が生じた場合に備えて、緊急マニュアルを作成し、主治医への連絡方法もあらかじめ決めておかなければならない。"
            Ch_data(2) = "<!- 3 Off -->訪問看護ステーションに理学療法士、作業療法士又は言語聴覚士を配置している場合には、指定介護予防訪問リハビリテーションを実施することができる。"
            Ch_data(3) = "<!- 4 Off -->介護予防ケアプランは、利用者及び家族の意向を踏まえて作成するが、主治医の意見を聴取することは必須である。"
            Ch_data(4) = "<!- 5 On -->医師又は歯科医師が行う介護予防居宅療養管理指導において、医師又は歯科医師がサービス担当者会議に参加することができない場合には、原則として、情報提供又は助言を文書により行わなければならない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108038 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The three On flags are on the first three slots, so the key is "123".
            Mondai = "<! 0 ->転倒・転落について適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->認知症高齢者は、自ら心身機能を正確に判断することが困難となるので、一般の高齢者よりも転倒や転落の危険性が高い。"
            Ch_data(1) = "<!- 2 On -->高齢女性は骨粗鬆症になりやすく、脊椎の圧迫骨折や大腿骨頸部骨折を起こしやすい。"
            Ch_data(2) = "<!- 3 On -->転倒を引き起こす物的環境要因には、敷居などのわずかな室内段差、電気コード類、夜間における足下の照明不良などがある。"
            Ch_data(3) = "<!- 4 Off -->股関節を保護するヒップ・プロテクターは、創傷や脱臼を予防するために用いられる。"
            Ch_data(4) = "<!- 5 Off -->在宅高齢者の転倒や転落は、手すりを設置すればほとんど防止することができる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108039 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 2, 4 and 5 are On, giving "245". The Latin abbreviation in choice 5 contains
            ' no "On".
            Mondai = "<! 0 ->食事・栄養について適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->高齢者に低栄養状態をもたらす原因は、ビタミンとミネラルの摂取不足である。"
            Ch_data(1) = "<!- 2 On -->高齢者の脱水予防のためには、食事やおやつ時の水・お茶などに加え、適宜水分を摂取できるようにすることが必要である。"
            Ch_data(2) = "<!- 3 Off -->貧血は、栄養障害とも関連する症状であり、血清アルブミン値が低下した状態のことをいう。"
            Ch_data(3) = "<!- 4 On -->栄養・食生活アセスメントに必要な情報は、食事調査、身体計測、生理・生化学検査の結果などである。"
            Ch_data(4) = "<!- 5 On -->BMI（ボディ・マス・インデックス）は、肥満の程度を評価するときに用いられる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108040 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 2, 3 and 5 give "235". The capital letters in choice 3 form no "On".
            Mondai = "<! 0 ->通所リハビリテーションについて適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->指定通所リハビリテーション事業者は、病院、診療所、介護療養型医療施設に限られる。"
            Ch_data(1) = "<!- 2 On -->通所リハビリテーションには、個別に行うものと集団で行うものがあり、それぞれ利用者の状態・状況に応じてプランを立てる。"
            Ch_data(2) = "<!- 3 On -->通所リハビリテーションの目的は、心身機能の維持・回復、ADLやIADLの維持・回復などである。"
            Ch_data(3) = "<!- 4 Off -->介護支援専門員は、通所リハビリテーション実施計画書を作成し、理学療法士、作業療法士に指示する。"
            Ch_data(4) = "<!- 5 On -->通所リハビリテーションの実施に当たっては、実施状況及びその評価を診療記録に記載しなければならない。"
            GoTo Lbl_Kaitou
        End If
        ' This is the first of the five blocks from 108041 to 108045. For these five, Siken_Kubun
        ' receives the range label set above, not the label written in the block.
        If mm = 108041 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' On at choices 1 and 4 gives "14". The Latin capitals in choice 3 contain an O but no
            ' "On".
            Mondai = "<! 0 ->感染症について適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->感染症では、高蛋白血症を呈することもある。"
            Ch_data(1) = "<!- 2 Off -->介護保険施設において入所者がインフルエンザ予防接種を行っていれば、介護者は予防接種の必要はない。"
            Ch_data(2) = "<!- 3 Off -->MRSA（メチシリン耐性黄色ブドウ球菌）の保菌者に対しては抗菌薬による除菌を行い、除菌が確認されるまで個室に隔離する。"
            Ch_data(3) = "<!- 4 On -->ノロウイルス感染症の場合、下痢などの症状がなくなっても、便からのウイルスの排出が続く。"
            Ch_data(4) = "<!- 5 Off -->高齢者が感染症による下痢をしている場合には、脱水を防ぐために直ちに下痢止め（止瀉薬）を用いる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108042 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 1, 3 and 5 carry On, giving "135".
            Mondai = "<! 0 ->がんについて適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->我が国では、男女ともに肺がんと大腸がんの死亡率が上昇している。"
            Ch_data(1) = "<!- 2 Off -->回復の見込みがあっても長期療養が予想される場合には、がんも介護保険上の特定疾病となる。"
            Ch_data(2) = "<!- 3 On -->肝がん及び子宮頸がんの多くは、ウイルス感染が関与している。"
            Ch_data(3) = "<!- 4 Off -->市町村のがん検診は、国の指針により、がんの羅患率を考慮して６５歳以上の者のみを対象に実施される。"
            Ch_data(4) = "<!- 5 On -->喫煙は、肺がんだけでなく、他の臓器がんのリスクを高める。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108043 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 1, 3 and 4 give "134", three digits for a choose-three stem.
            Mondai = "<! 0 ->老年期の精神障害について適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->老年期のせん妄は、脳の器質的疾患によるほか、脱水、手術の影響、薬物の副作用が原因となる場合がある。"
            Ch_data(1) = "<!- 2 Off -->統合失調症においては、老年期に精神症状が悪化する場合が多い。"
            Ch_data(2) = "<!- 3 On -->老年期のうつ病では、行動抑制、物忘れ、注意力の低下など認知症様の症状がみられることがある。"
            Ch_data(3) = "<!- 4 On -->老年期の神経症は女性にみられることが多く、症状として、心悸亢進、発汗、呼吸困難などのほか、漠然とした不安を訴えることがある。"
            Ch_data(4) = "<!- 5 Off -->老年期のパーソナリティ障害は、脳の器質的疾患であるため、環境の変化が原因で発病することはまれである。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108044 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' On at choices 1 and 3 gives "13".
            Mondai = "<! 0 ->介護保険の訪問看護について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->訪問看護の内容には、病状の観察のほか、診療の補助としての医療処置、服薬管理、機能訓練が含まれる。"
            Ch_data(1) = "<!- 2 Off -->訪問看護を実施するたびに訪問看護報告書を主治医に提出すれば、主治医の指示は必要ない。"
            Ch_data(2) = "<!- 3 On -->訪問看護の際、利用者の病状に急変が生じた場合には、臨時応急手当を行うとともに、主治医へ連絡して指示を求める。"
            Ch_data(3) = "<!- 4 Off -->病状の急変に主治医から特別指示書が交付された場合には、２週間に限り、介護保険による訪問看護を毎日提供することができる。"
            Ch_data(4) = "<!- 5 Off -->訪問看護計画書については、十分な説明をして利用者の同意を得られれば、必ずしも利用者に交付しなくてもよい。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108045 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "保健医療サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' This is the last of the five blocks whose label differs from the range label. Its
            ' flags on 1 and 2 give "12".
            Mondai = "<! 0 ->介護老人保健施設について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->入所者の退所に際しては、希望している指定居宅介護支援事業者に対する必要な情報のほか、サービス提供者との必要な連携に努める。"
            Ch_data(1) = "<!- 2 On -->入所者が居宅において日常生活を行うことができるかどうかについて、医師、看護師、介護職員、支援相談員等が定期的に協議し、検討しなければならない。"
            Ch_data(2) = "<!- 3 Off -->感染症や食中毒の予防やまん延の防止のため、指針を策定するか又は定期的に介護職員等に対する研修を行う。"
            Ch_data(3) = "<!- 4 Off -->栄養ケアマネジメント加算では、入所者の栄養状態を施設入所時に把握するとともに、管理栄養士が栄養ケア計画を作成し、定期的に評価し、必要な見直しを行う。"
            Ch_data(4) = "<!- 5 Off -->入所者の病状の急変に備えて、あらかじめ、協力病院と協力歯科医療機関を定めておかなければならない。"
            GoTo Lbl_Kaitou
        End If
        ' This is the first block of the third range. From here on, the block label and the range
        ' label are the same text again.
        If mm = 108046 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 3 and 5 are On, giving "35".
            Mondai = "<! 0 ->相談援助者の職業倫理について、より適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->クライエントから相談を受けていることを話して、近隣住民にその生活の様子を尋ねた。"
            Ch_data(1) = "<!- 2 Off -->クライエントの職業に個人的に興味があったので、クライエントに詳しく聞いた。"
            Ch_data(2) = "<!- 3 On -->個人情報の取り扱いにつてクライエントに説明し了解を得た上で、サービス提供者にクライエントの情報を提供した。"
            Ch_data(3) = "<!- 4 Off -->事例検討会での検討内容を自分の家族に話した。"
            Ch_data(4) = "<!- 5 On -->退職後、知人からクライエントに関して質問されたが話さなかった。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108047 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 3 and 5 give "35", two digits for a choose-two stem.
            Mondai = "<! 0 ->相談面接を行う際の相談援助者の基本姿勢として、より適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->訪問介護の利用を希望しているクライエントに対して、「せっかく近所に長女がいるのだから、長女に介護をしてもらうべきじゃないですか。」と話した。"
            Ch_data(1) = "<!- 2 Off -->クライエントからサービスについて苦情を言われたので、「自分のせいではない。」と主張した。"
            Ch_data(2) = "<!- 3 On -->要介護認定に関して虚偽の真実を申告したとクライエントから聞いたので、まずはその経緯や理由についてクライエントから説明を受けた。"
            Ch_data(3) = "<!- 4 Off -->面接中にクライエントが泣き出したため、黙って面接を中止し、クライエントを残してその場を去った。"
            Ch_data(4) = "<!- 5 On -->クライエントに対しデイサービスについて様々な情報を伝え、どの事業者のデイサービスを利用するかをクライエントが決めた。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108048 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 1, 3 and 4 yield the key "134" for this "choose three" question.
            Mondai = "<! 0 ->要介護者Aさんが、長男Bさんから「早くいなくなってくれ。」などと罵倒されていると訪問介護員から連絡があった。介護支援専門員の対応として、より適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->Bさんの行為は心理的虐待に当たる可能性があるため、今後の対応について地域包括支援センターに相談した。"
            Ch_data(1) = "<!- 2 Off -->「Bさんに虐待されているのですか。」とAさんに尋ねた。"
            Ch_data(2) = "<!- 3 On -->その訪問介護員及びAさんが利用している他のサービス提供者から、AさんとBさんとの関係に関する情報を収集した。"
            Ch_data(3) = "<!- 4 On -->Aさん宅を訪問して、面接過程の中でAさんとBさんの様子を観察した。"
            Ch_data(4) = "<!- 5 Off -->「親に対してそんな言い方をしてはいけません。」とBさんに説教をした。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108049 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 2, 3 and 4 are On, so the key is "234".
            Mondai = "<! 0 ->インテーク面接について、より適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->インテーク面接は１回で終了しなくてはならない。"
            Ch_data(1) = "<!- 2 On -->クライエント自身が援助機関に紹介された理由をどのように理解しているかを確認することが重要である。"
            Ch_data(2) = "<!- 3 On -->援助機関や援助者ができること及び提供できるサービスについて具体的に説明し、その説明に対するクライエントの反応を注意深く観察する。"
            Ch_data(3) = "<!- 4 On -->クライエントが言っていることだけではなく、非言語的な要素からも情報を収集する。"
            Ch_data(4) = "<!- 5 Off -->インテーク面接では、得られる情報量は少ないので、記録は重視されない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108050 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' On at the first and last slots gives "15".
            Mondai = "<! 0 ->介護保険による住宅改修について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->住宅改修によって、利用者の外出のための環境が整備され、外出したいという意欲の向上を促すことができる。"
            Ch_data(1) = "<!- 2 Off -->段差を解消するための住宅改修費の支給対象として、昇降機やリフトの設置がある。"
            Ch_data(2) = "<!- 3 Off -->立ち上がりが困難な利用者のために非水洗式和式便器を水洗式洋式便器にする場合には、水洗化工事の費用も住宅改修費の支給対象となる。"
            Ch_data(3) = "<!- 4 Off -->転居前に既に住宅改修費の支給を受けていた場合には、転居後の住宅を改修しても住宅改修費は支給されない。"
            Ch_data(4) = "<!- 5 On -->要介護度が１から４に変更になった場合には、同じ住宅について住宅改修を行っても、再度住宅改修費の支給を受けることができる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108051 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 1 and 2 are flagged On, giving "12".
            Mondai = "<! 0 ->訪問介護について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->指定訪問介護事業者は、訪問介護員に身分証や名札等を携行するように指導しなければならない。"
            Ch_data(1) = "<!- 2 On -->訪問介護員は利用者に身近に接する機会が多いことから、利用者の異状に気付き、他職種へ連絡や相談を行うことは、その大切な役割である。"
            Ch_data(2) = "<!- 3 Off -->身体介護は、利用者ができない日常生活動作を代わりに行うことを目的としているので、利用者と一緒に行うことは望ましくない。"
            Ch_data(3) = "<!- 4 Off -->サービス提供責任者は、訪問介護計画の策定が義務であるため、利用の申込に対する調整業務を行う必要がない。"
            Ch_data(4) = "<!- 5 Off -->利用者が家族と同居している場合は、生活援助を利用することができない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108052 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            Mondai = "<! 0 ->通所介護及び介護予防通所介護について正しいものはどれか。３つ選べ。"
            ' All three flags sit on the first three choices here, giving "123".
            Ch_data(0) = "<!- 1 On -->療養通所介護の利用定員は５人以下とされている。"
            Ch_data(1) = "<!- 2 On -->療養通所介護事業所の管理者は、看護師でなければならない。"
            Ch_data(2) = "<!- 3 On -->通所介護には、若年性認知症ケアについて介護報酬の加算が設けられている"
            Ch_data(3) = "<!- 4 Off -->通所介護の機能訓練指導員は、理学療法士、作業療法士、看護職員に限定されている。"
            Ch_data(4) = "<!- 5 Off -->介護予防通所介護の介護報酬は、１日ごとの利用時間に応じて算定される。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108053 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 1, 4 and 5 give "145".
            Mondai = "<! 0 ->特定施設入居者生活介護について正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->特定施設入居者生活介護には、指定を受けた適合高齢者専用賃貸住宅における介護サービスも含まれる。"
            Ch_data(1) = "<!- 2 Off -->特定施設入居者生活介護は、介護保険制度においては施設サービスとして位置付けられている。"
            Ch_data(2) = "<!- 3 Off -->特定施設入居者生活介護事業者は、重要事項は口頭で説明してもよいが、契約は文書で締結しなければならない。"
            Ch_data(3) = "<!- 4 On -->指定特定施設入居者生活介護は、特定施設サービス計画に基づいて提供される。"
            Ch_data(4) = "<!- 5 On -->養護老人ホームが指定特定施設入居者生活介護の事業を行う場合には、外部サービス利用型指定特定施設入居者生活介護の事業として行う。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108054 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 1, 3 and 4 carry On, giving "134".
            Mondai = "<! 0 ->地域密着型サービスについて正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->認知症対応型通所介護は、認知症対応型共同生活介護事業所の居間や食堂を利用して行うことができる。"
            Ch_data(1) = "<!- 2 Off -->地域密着型特定施設入居者生活介護の入居定員は、２０人以下でなければならない。"
            Ch_data(2) = "<!- 3 On -->小規模多機能型居宅介護の利用者が居宅で訪問看護を利用した場合は、介護保険給付の対象となる。"
            Ch_data(3) = "<!- 4 On -->地域密着型介護老人福祉施設の形態として、サテライト型居住施設が認められている。"
            Ch_data(4) = "<!- 5 Off -->夜間対応型訪問介護は、ケアコール端末からの通報による随時訪問であれば、昼間のサービス提供も介護保険給付の対象となる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108055 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 2, 3 and 5 give "235".
            Mondai = "<! 0 ->地域包括支援センターについて適切なものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->地域の居宅介護支援事業所が担当していた困難事例を引き継いで、居宅介護支援を行う。"
            Ch_data(1) = "<!- 2 On -->地域における保健・医療・福祉サービスをはじめとする様々な関係者とのネットワーク構築を図る。"
            Ch_data(2) = "<!- 3 On -->訪問販売等による消費者被害を未然に防止するため、消費生活センターとの情報交換を行う。"
            Ch_data(3) = "<!- 4 Off -->総合相談としては初期段階での相談を行い、その後の継続的な専門的相談支援は他の機関に任せて、センターは関与しない。"
            Ch_data(4) = "<!- 5 On -->公正・中立な立場を確保するため、市町村に地域包括支援センター運営協議会が設置されている。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108056 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 2, 3 and 5 are On, so the key is "235".
            Mondai = "<! 0 ->成年後見制度について正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 Off -->成年後見の対象は、認知症、知的障害、精神障害等により判断能力が不十分であるために意思決定が困難な者又は、扶養家族のいない要介護者とされている。"
            Ch_data(1) = "<!- 2 On -->老人福祉法においては、『６５歳以上の者につき、その福祉を図るために特に必要があると認められるとき』に、市町村長が後見開始等の審判請求をすることができるとされている。"
            Ch_data(2) = "<!- 3 On -->『高齢者虐待の防止、高齢者の養護者に対する支援等に関する法律』において、養護者による被虐待高齢者の保護を図るため、市町村長が後見開始等の審判請求を適切に行うことが規定されている。"
            Ch_data(3) = "<!- 4 Off -->任意後見人及び後見内容に関する任意後見の契約は、公正証書以外の方法によって行うことが可能である。"
            Ch_data(4) = "<!- 5 On -->任意後見では、任意後見人の不正や権限の濫用を防ぐため、任意後見監督人が別途選任される。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108057 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Only the last two slots are On, giving "45".
            Mondai = "<! 0 ->生活保護制度について正しいものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 Off -->介護保険施設に入所している生活保護受給者の日常生活費は、介護施設入所者基本生活費として、介護扶助から支給される。"
            Ch_data(1) = "<!- 2 Off -->医療扶助は、原則として、指定医療機関に委託して行われ、必要な費用は現金給付として被保険者に支給される。"
            Ch_data(2) = "<!- 3 Off -->葬祭扶助には、火葬料は含まれるが、納骨や葬祭に必要な費用は含まれない。"
            Ch_data(3) = "<!- 4 On -->介護扶助の対象となる介護予防サービスは、介護予防支援計画に基づいて行われるものに限られる。"
            Ch_data(4) = "<!- 5 On -->住宅扶助には、家賃だけではなく、住宅を維持するための補修に係る費用も含まれる。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108058 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 1 and 3 give "13". The search is case-sensitive and needs an "n" right
            ' after "O", so the Latin capitals in choice 1 do not match.
            Mondai = "<! 0 ->介護支援専門員が活用する社会資源について適切なものはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->介護支援専門員は、NPOやボランティア団体が行う介護保険以外のサポート（サービス）についても情報を収集し、活用していく必要がある。"
            Ch_data(1) = "<!- 2 Off -->要介護者の別居中の子どもや親戚、近隣等の資源は、介護支援専門員が活用すべきインフォーマルサポートに含まれない。"
            Ch_data(2) = "<!- 3 On -->介護保険以外のフォーマルなサービスとして、地域によっては、市町村等が行う緊急通報システムや配食サービス等の様々なサービスがある。"
            Ch_data(3) = "<!- 4 Off -->民生委員・児童委員は、社会資源の一つではあるが、高齢者に対する見守りや相談支援は行っていない。"
            Ch_data(4) = "<!- 5 Off -->介護保険によるフォーマルなサービスには、株式会社や有限会社といった企業が提供する介護サービスは含まれない。"
            GoTo Lbl_Kaitou
        End If
        If mm = 108059 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' Choices 1, 2 and 5 are On, giving "125".
            Mondai = "<! 0 ->「高齢者虐待の防止、高齢者の養護者に対する支援等に関する法律」に関する次の記述のうち正しいものはどれか。３つ選べ。"
            Ch_data(0) = "<!- 1 On -->市町村は、地域包括支援センター等と連携協力体制を組み、養護者による高齢者虐待にいつでも迅速に対応することができるように配慮しなければならない。"
            Ch_data(1) = "<!- 2 On -->市町村は、養護者の負担軽減のため、養護者の相談、指導、助言その他必要な措置を講ずる。"
            Ch_data(2) = "<!- 3 Off -->市町村は、高齢者の生命又は身体に重大な危険が生じている場合には、立入調査を行うためにその所管の家庭裁判所に援助を求めることができる。"
            Ch_data(3) = "<!- 4 Off -->養護者には、高齢者を現に養護する者及び養介護施設従事者等が含まれる。"
            Ch_data(4) = "<!- 5 On -->養介護施設従事者等については、施設内の高齢者虐待に関して通報の義務が定められ、通報をしたことを理由として、解雇その他不利益な取扱いを受けることはない。"
            GoTo Lbl_Kaitou
        End If
        ' This is the highest question number and the last block. A number above it matches
        ' nothing and falls through to Exit Function.
        If mm = 108060 Then
            Sh_bun_data = ""
            Sh_bun_data = Sh_bun_data & "福祉サービス分野"
            c_2008_kaigo_sien = Sh_bun_data
            If com = 2 Then
                GoTo Lbl_end
            End If
            ' The flags on 1 and 5 give "15".
            Mondai = "<! 0 ->障害者自立支援法について正しいのはどれか。２つ選べ。"
            Ch_data(0) = "<!- 1 On -->サービス利用に際しては、１割の利用者負担があるが、所得水準に応じてその上限額が設定されている。"
            Ch_data(1) = "<!- 2 Off -->介護給付費の支給は、居宅介護や行動援護等の居宅サービスに対する給付であり、施設入所支援等の施設サービスは含まれない。"
            Ch_data(2) = "<!- 3 Off -->訓練など給付費の支給は自立訓練（機能訓練や生活訓練）等に対する給付であり、就労移行支援は含まれない。"
            Ch_data(3) = "<!- 4 Off -->義肢・装具、車椅子などの補装具は、現物給付によって行われる。"
            Ch_data(4) = "<!- 5 On -->市町村は、相談支援、手話通訳派遣等のコミュニケーション支援、日常生活用具の給付、移動支援等の地域生活支援事業を行う。"
            GoTo Lbl_Kaitou
        End If
        ' This is reached only when mm matched no block and com is not 2. The result is the "" set
        ' above, and Siken_Kotae and Siken_naiyo are left unchanged.
        Exit Function
' Every matching block arrives here with Mondai and all five Ch_data slots filled.
Lbl_Kaitou:
        Dim Siken_kaitou As String
        ' Siken_kaitou starts empty on every call, so the key holds only digits from the block
        ' that jumped here. Nothing is carried over from an earlier lookup.
        Siken_kaitou = ""
        ' Choices are checked in order from 1 to 5, and each hit appends its digit, so the key is
        ' always in ascending order. For example, On at choices 2 and 4 gives "24". A block with
        ' no On flags at all would give "".
        If InStr(Ch_data(0), "On") > 0 Then
            ' InStr returns the one-based position of "On", or 0 when it is absent, so any value
            ' above 0 marks the slot as correct.
            Siken_kaitou = Siken_kaitou & "1"
        End If
        If InStr(Ch_data(1), "On") > 0 Then
            ' Slot 1 adds "2". Each check only appends and never resets, so an On at slot 0 is
            ' still at the front, as in "12".
            Siken_kaitou = Siken_kaitou & "2"
        End If
        If InStr(Ch_data(2), "On") > 0 Then
            ' Slot 2 adds "3". For 108001, whose first On sits here, this is where the key "35"
            ' begins.
            Siken_kaitou = Siken_kaitou & "3"
        End If
        If InStr(Ch_data(3), "On") > 0 Then
            ' Slot 3 adds "4". For 108009 this is the last digit appended, giving "124".
            Siken_kaitou = Siken_kaitou & "4"
        End If
        If InStr(Ch_data(4), "On") > 0 Then
            ' Slot 4 adds "5". It is the last check, so a key can be at most "12345" and at least
            ' "".
            Siken_kaitou = Siken_kaitou & "5"
        End If
        ' This overwrites the subject label set earlier. For com = 3 it is the value returned.
        c_2008_kaigo_sien = Siken_kaitou
        ' Siken_Kotae gets the key on every path that reaches here, including full-page calls, so
        ' those calls update the key as well as the page.
        Siken_Kotae = Siken_kaitou

        ' com = 3 stops after the key, so the HTML is not built and Siken_naiyo keeps its previous
        ' value.
        If com = 3 Then
            ' Exit Function returns the key now held in c_2008_kaigo_sien. Skipping the page here
            ' also leaves Siken_naiyo untouched.
            Exit Function
        End If
    
        '問題の表示
        Sh_bun_data = ""
        ' The page is rebuilt from scratch in Sh_bun_data, which until now held the subject label.
        Sh_bun_data = Sh_bun_data & "<html><head><title></title></head><body>" & vbCrLf
        ' The font, B and p tags opened here stay open around the stem and the list. They are
        ' closed together, in reverse order, at the end of the page.
        Sh_bun_data = Sh_bun_data & "<font face=""ＭＳ ゴシック"" size=4><B><p class=MsoNormal>" & vbCrLf
        ' This sits inside the body after the font and p tags. The rule sets line spacing to 150%
        ' for the whole page.
        Sh_bun_data = Sh_bun_data & "<style type=""text/css""> <!-- body {line-height : 150% ; } --> </style>" & vbCrLf
        ' The full-width space indents the stem. Mondai still carries its "<! 0 ->" prefix, which
        ' the renderer does not display.
        Sh_bun_data = Sh_bun_data & "　" & Mondai & vbCrLf
        ' The line break separates the stem from the numbered list that follows.
        Sh_bun_data = Sh_bun_data & "<BR>" & vbCrLf
        ' The ordered list numbers the choices 1 to 5 by itself. Both that displayed number and
        ' the key digit come from the slot position, so they always agree. If a choice moves to
        ' another slot, the n inside its tag no longer matches either of them.
        Sh_bun_data = Sh_bun_data & "<ol>" & vbCrLf
        ' Each choice still carries its On or Off tag. Because the tag begins with "<!", the
        ' renderer treats it as a declaration and does not show it, so the answer does not appear
        ' in the list.
        Sh_bun_data = Sh_bun_data & "<li>　" & Ch_data(0) & vbCrLf
        ' The li tags are never closed. HTML ends each item at the next li or at the closing ol,
        ' so the five items still render separately.
        Sh_bun_data = Sh_bun_data & "<li>　" & Ch_data(1) & vbCrLf
        ' The full-width space after each li indents the choice text, the same way the stem is
        ' indented.
        Sh_bun_data = Sh_bun_data & "<li>　" & Ch_data(2) & vbCrLf
        ' Slot 3 becomes list item four. Its hidden tag stays in the markup and its text is
        ' displayed as written.
        Sh_bun_data = Sh_bun_data & "<li>　" & Ch_data(3) & vbCrLf
        ' The last choice goes in as item five. Ch_data holds exactly five slots, so the list
        ' always has five entries.
        Sh_bun_data = Sh_bun_data & "<li>　" & Ch_data(4) & vbCrLf
        ' The closing ol ends the automatic numbering that started at 1.
        Sh_bun_data = Sh_bun_data & "</ol>" & vbCrLf
        ' A final line break, with a full-width space, separates the list from the closing tags.
        Sh_bun_data = Sh_bun_data & "<BR>　" & vbCrLf
        ' The closing tags run in reverse order of opening: p, B, font, body and then html.
        Sh_bun_data = Sh_bun_data & "</p></B></font></body></html>" & vbCrLf

        ' The page is returned and stored only when com is neither 2 nor 3.
        c_2008_kaigo_sien = Sh_bun_data
        ' Siken_naiyo receives the complete page, hidden tags included. It is written only on this
        ' path, so com = 2, com = 3 and unmatched mm calls leave it as it was.
        Siken_naiyo = Sh_bun_data

        '-----------------------
        '表示の終わり
        '-----------------------
Lbl_end:
    End Function
End Module
