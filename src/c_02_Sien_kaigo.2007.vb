Partial Module c_02_Sien_kaigo

    ''' <summary>
    ''' Returns one of three things for a 2007 question number mm, chosen by com. A com of 2 gives
    ''' the subject area, 3 gives the answer key, and any other value gives the question and its
    ''' choices as HTML. Each call also writes what it built into the shared fields Siken_Kubun,
    ''' Siken_Kotae and Siken_naiyo. A call with com 2 touches only Siken_Kubun, and a call with com
    ''' 3 leaves Siken_naiyo as the previous call left it.
    ''' </summary>
    Public Function c_2007_kaigo_sien(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        ' Mondai receives the matched block's stem, including its "<! 0 ->" marker. It is read
        ' only when the HTML is built; the answer key scan never looks at it.
        Dim Mondai As String
        ' Five choices at indexes 0 to 4, shown to the user as numbers 1 to 5. Each entry starts
        ' with a marker "<!- n On -->" or "<!- n Off -->" followed by the choice text. The On/Off
        ' word in that marker is the only source of the answer key.
        Dim Sentakusi(4) As String

        ' This default is replaced on every path a few lines below, so a caller never receives
        ' "?". An mm outside 107001–107060 yields an empty string instead.
        c_2007_kaigo_sien = "?"

        ' *************************************************************************
        ' ************************     2007年問題       ***************************
        ' *************************************************************************
        Dim wmon As String
        ' Collects the answer key digits at Lbl_Kaitou.
        Dim Kotae As String

        ' Empty stays the label for any mm outside the four ranges, and Siken_Kubun then receives
        ' the empty string too.
        wmon = ""
        ' The four ranges are inclusive and do not overlap: 107001–107025, 107026–107040,
        ' 107041–107045 and 107046–107060. Each question therefore gets exactly one label.
        ' Changing a bound here changes only Siken_Kubun and the com 2 result, not the
        ' per-question blocks below.
        If mm >= 107001 And mm <= 107025 Then
            ' The first twenty-five numbers, 107001 through 107025, share this label.
            wmon = "介護支援分野"
        End If

        ' This range's lower bound 107026 is one above the previous upper bound, so no number
        ' falls between two ranges. VB's And evaluates both comparisons, which has no effect here
        ' because neither comparison has side effects.
        If mm >= 107026 And mm <= 107040 Then
            ' Fifteen numbers, 107026 through 107040, carry this label.
            wmon = "保健医療サービス分野"
        End If

        ' Questions 107041–107045 get a separate label here. Their blocks below still write the
        ' plain 保健医療サービス分野 text, but only this range label reaches Siken_Kubun and the com 2
        ' result.
        If mm >= 107041 And mm <= 107045 Then
            ' Five numbers carry this label. The preceding range stops at 107040, so this
            ' assignment never overwrites a label that range set.
            wmon = "保健医療サービス分野総合"
        End If

        ' This range ends at 107060, the highest number that has its own block below. A number
        ' such as 107061 matches no range and no block.
        If mm >= 107046 And mm <= 107060 Then
            ' Fifteen numbers, 107046 through 107060, carry this label.
            wmon = "福祉サービス分野"
        End If

        ' For com 2 this is the value the caller receives. For every other com it is overwritten
        ' before the function ends.
        c_2007_kaigo_sien = wmon
        ' Siken_Kubun is written before the first exit, so every call updates it whatever com is,
        ' even when the label is the empty string.
        Siken_Kubun = wmon


        ' A subject area request stops here, before any question text is loaded. Siken_Kotae and
        ' Siken_naiyo keep whatever an earlier call stored.
        If com = 2 Then GoTo Lbl_end
        ' Each block below handles one question number and follows the same pattern. Because com 2
        ' has already left above, the block's own label and its com 2 check never decide the
        ' result. The return value is overwritten with the answer key at Lbl_Kaitou, and Siken_Kubun
        ' is not touched here.
        If mm = 107001 Then
            ' Clearing wmon first stops the next concatenation from adding to the range label
            ' chosen above. Without it the text would read 介護支援分野介護支援分野.
            wmon = ""
            wmon = wmon + "介護支援分野"
            ' This assignment is always replaced at Lbl_Kaitou before the function returns, so
            ' callers never see this per-block label.
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            ' The stem carries its own marker "<! 0 ->". It has no On/Off word, so it never adds a
            ' digit to the answer key.
            Mondai = "<! 0 ->介護保険、社会扶助について正しいものはどれか。３つ選べ。"
            ' The digit in each marker matches the list number the choice gets in the HTML, and On
            ' marks a correct choice. For this question choices 2, 3 and 5 are On, so the key
            ' becomes "235": three digits for a question that asks for three.
            Sentakusi(0) = "<!- 1 Off -->介護保険の財源は、すべて社会保険料であり、公費で賄われることはない。"
            Sentakusi(1) = "<!- 2 On -->社会扶助の財源は、公費であり、租税方式・公費負担方式といわれることもある。"
            Sentakusi(2) = "<!- 3 On -->介護保険も医療保険と同様、社会保険に含まれる。"
            Sentakusi(3) = "<!- 4 Off -->介護保険制度は、保険給付が利用者本位であるため、加入は任意である。"
            Sentakusi(4) = "<!- 5 On -->介護保険制度は、保険料の見返りとして保険給付が位置付けられているため、その利用に当たっての心理的抵抗が少ないと言われている。"
            ' The jump only skips the remaining comparisons. Every block tests a different mm, so
            ' no later block could match anyway.
            GoTo Lbl_Kaitou
        End If

        ' Choices 3 and 5 carry On, so Lbl_Kaitou builds the key "35". That is two digits for a
        ' stem that asks for two.
        If mm = 107002 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            ' The full-width ２ in the stem tells the reader how many answers to pick. The code
            ' never parses it; only the On markers set the key length.
            Mondai = "<! 0 ->介護支援専門員に関する説明として、より適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->介護保険制度の要として、保健・医療・福祉サービスをすべてこなす万能な専門職でなければならない。"
            Sentakusi(1) = "<!- 2 Off -->多職種をまとめたチームケアにおけるスーパーバイザーとして管理・監督を行うことが主な任務である。"
            Sentakusi(2) = "<!- 3 On -->サービス利用者が主体的かつ適切にサービスを利用することによって、より自立的でその人らしい日常生活が維持できるように支援する。"
            Sentakusi(3) = "<!- 4 Off -->介護支援専門員となるためには、実務研修受講試験合格後、実務研修を修了し、修了証明書の交付を受ければよい。"
            Sentakusi(4) = "<!- 5 On -->介護支援サービスの全過程において、要介護者等を擁護し、支援し続ける立場にある。"
            GoTo Lbl_Kaitou
        End If

        ' Here choices 3 and 4 are On and choices 1, 2 and 5 are Off, which gives the key "34".
        If mm = 107003 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護保険制度の保険給付について正しいものはどれか。２つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->利用者負担は、所得に応じて負担額が決まる応能負担が原則である。"
            Sentakusi(1) = "<!- 2 Off -->施設サービスでは、おむつ代は利用者負担とされている。"
            Sentakusi(2) = "<!- 3 On -->高額介護サービス費は負担限度額を超えた場合に給付されるもので当該利用者については負担軽減が図られている。"
            Sentakusi(3) = "<!- 4 On -->特定入所者介護サービス費の支給対象は、施設サービスのほか、地域密着型介護老人福祉施設入所者生活介護、短期入所生活介護、短期入所療養介護である。"
            Sentakusi(4) = "<!- 5 Off -->利用者負担は、原則として、居宅サービスの場合は定率１割、施設サービスの場合は定額である。"
            GoTo Lbl_Kaitou
        End If


        ' The last two choices are the On ones, so the key is "45".
        If mm = 107004 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護保険制度の被保険者について正しいものはどれか。２つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->第２号被保険者とは、市町村の区域内に住所を有する４０歳以上６５歳未満の者をいう。"
            Sentakusi(1) = "<!- 2 Off -->世帯主は、保険者に対して、その世帯に属する第１号被保険者の被保険者証の交付を求めることができる。"
            Sentakusi(2) = "<!- 3 Off -->介護老人福祉施設の入所者は、その介護老人福祉施設の指定を行った市町村の被保険者となる。"
            Sentakusi(3) = "<!- 4 On -->第１号被保険者とは、市町村の区域内に住所を有する６５歳以上の者をいう。"
            Sentakusi(4) = "<!- 5 On -->第１号被保険者が生活保護の被保護者となった場合でも、介護保険の被保険者資格は喪失しない。"
            GoTo Lbl_Kaitou
        End If


        ' The stem is generic and names no topic. The On markers on choices 3 and 4 give "34".
        If mm = 107005 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->次の記述について正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->居宅サービス事業者の指定は市町村長が行い、施設サービス事業者の指定は都道府県知事が行う。"
            Sentakusi(1) = "<!- 2 Off -->市町村は、条例で被保険者の範囲および介護認定審査会の定数を定める。"
            Sentakusi(2) = "<!- 3 On -->介護給付を受けようとする被保険者は、市町村の要介護認定を受けなければならない。"
            Sentakusi(3) = "<!- 4 On -->居宅介護サービス計画費は全額保険から給付されるため、利用者負担が生じることはない。"
            Sentakusi(4) = "<!- 5 Off -->市町村は、第１号被保険者が転入してきた場合、自動的に住所地特例を適用する。"
            GoTo Lbl_Kaitou
        End If

        ' Three On markers, on choices 1, 2 and 5, give "125", matching the three answers the stem
        ' asks for.
        If mm = 107006 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->次の記述について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->特定福祉用具販売とは、居宅要介護者に対して、福祉用具のうち入浴、排泄等のための一定の用具を販売することをいう。"
            Sentakusi(1) = "<!- 2 On -->地域密着型特定施設入居者生活介護とは、入居定員が２９名以下の介護専用型特定施設に入居している要介護者が受ける入浴、排泄、食事等の介護その他の日常生活上の世話、機能訓練及び療養上の世話をいう。"
            Sentakusi(2) = "<!- 3 Off -->小規模多機能型居宅介護とは、専ら認知症の居宅要介護者が、共同生活を営む住居で受ける入浴、排泄、食事等の介護その他の日常生活上の世話及び機能訓練をいう。"
            Sentakusi(3) = "<!- 4 Off -->居宅介護住宅改修費の給付対象は、豪雪地帯など地域特性があるため、都道府県知事が定める。"
            Sentakusi(4) = "<!- 5 On -->市町村特別給付とは、要介護者又は要支援者に対し、市町村が条例で独自に定める給付をいう。"
            GoTo Lbl_Kaitou
        End If

        ' The first three choices are On, giving "123". The scan does not depend on On choices
        ' being next to each other.
        If mm = 107007 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->次の記述について正しいものはどれか。３つ選べ。"

            Sentakusi(0) = "<!- 1 On -->要介護者が住所を移転して、保険者たる市町村が変わる場合は、新しい市町村で要介護認定を改めて受ける必要がある。"
            Sentakusi(1) = "<!- 2 On -->市町村が介護認定審査会を共同設置する場合は、審査・判定業務を共同で行うことができるが、認定調査や認定自体は各市町村で行う。"
            Sentakusi(2) = "<!- 3 On -->広域連合・一部事務組合が介護認定審査会を設置する場合は、認定調査や認定自体を広域連合・一部事務連合が行うことができる。"
            Sentakusi(3) = "<!- 4 Off -->介護保険施設に入所・入院している要介護高齢者の施設サービス計画の作成は、任意である。"
            Sentakusi(4) = "<!- 5 Off -->要介護認定の広域的実施の目的は、施設サービス利用の平準化と保険料の適正化の推進である。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 4 and 5 give the key "245".
        If mm = 107008 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->指定居宅介護支援事業者について正しいものはどれか。３つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->地域包括支援センターから受託する介護予防支援業務の件数の上限は、指定居宅介護支援事業所ごとに８件である。"
            Sentakusi(1) = "<!- 2 On -->受託した要介護認定の更新認定に関し、その調査結果について虚偽の報告をした場合には、指定を取り消される場合がある。"
            Sentakusi(2) = "<!- 3 Off -->自己負担ができない低所得者の居宅介護支援については、指定居宅介護支援事業者ではなく、地域包括支援センターが行うこととされている。"
            Sentakusi(3) = "<!- 4 On -->居宅サービス計画の作成に当たっては、原則として、サービス担当者会議を開催し、利用者に関する情報の共有、専門的意見の聴取を行うことが必要である。"
            Sentakusi(4) = "<!- 5 On -->指定居宅介護支援事業所の管理者は、介護支援専門員でなければならない。"
            GoTo Lbl_Kaitou
        End If

        ' Choices 1, 3 and 5 are marked On, so the key is "135".
        If mm = 107009 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護サービス事業者の指定について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->"
            Sentakusi(1) = "<!- 2 Off -->都道府県知事は介護老人福祉施設の指定に当たっては、全国からの入所が見込まれるため、厚生労働大臣の意見を聴かなければならない。"
            Sentakusi(2) = "<!- 3 On -->市町村は、市町村介護保険事業計画で定める必要定員数を超える場合には、認知症対応型共同生活介護の指定を行わないことができる。"
            Sentakusi(3) = "<!- 4 Off -->介護サービス情報の公表について、都道府県知事から命令を受けた場合、その命令に従わなくても、指定の取り消しになることはない。"
            Sentakusi(4) = "<!- 5 On -->診療所について、健康保険の保険医療機関の指定があったときは、原則として居宅療養管理指導、訪問看護及び訪問リハビリテーション事業者の指定があったものとみなされる。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 3 and 4 give "234". Choices 1 and 5 are Off.
        If mm = 107010 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護保険事業計画について正しいものはどれか。３つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->都道府県介護保険事業支援計画及び市町村介護保険事業計画は、条例で定めなければならない。"
            Sentakusi(1) = "<!- 2 On -->市町村は、市町村介護保険事業計画を定める際には、あらかじめ、都道府県の意見を聴かなければならない。"
            Sentakusi(2) = "<!- 3 On -->市町村は、市町村介護保険事業計画と市町村老人福祉計画を、一体のものとして作成しなければならない。"
            Sentakusi(3) = "<!- 4 On -->市町村は、市町村介護保険事業計画を定める際には、あらかじめ、被保険者の意見を反映させるための措置をとることが必要である。"
            Sentakusi(4) = "<!- 5 Off -->都道府県介護保険事業支援計画においては、介護保険施設のほか、短期入所生活介護や通所介護についても、指定の可否の判断基準となる必要定員総数を定めることとされている。"
            GoTo Lbl_Kaitou
        End If


        ' Choices 3 and 5 are On, giving "35" for a stem that asks for two.
        If mm = 107011 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護保険の保険料について正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->第１号被保険者の保険料は、市町村が定め、第２号被保険者の保険料は、広域的に都道府県が定める。"
            Sentakusi(1) = "<!- 2 Off -->特別徴収とは、市町村が被保険者に対して納入の通知をすることによって、直接徴収する方法をいう。"
            Sentakusi(2) = "<!- 3 On -->保険料を滞納した場合には、市町村は保険給付の支払の一時差止を行うことができる。"
            Sentakusi(3) = "<!- 4 Off -->介護保険財政への影響が大きい事から、保険料の減免を行うことはできない。"
            Sentakusi(4) = "<!- 5 On -->通常の努力を行ってもなお生じる保険料収納率の低下により、予定していた保険料収納額に不足が生じた場合には、財政安定化基金から交付金を受けとることができる。"
            GoTo Lbl_Kaitou
        End If


        ' The choices here are short noun phrases. On markers on choices 2, 3 and 4 give "234".
        If mm = 107012 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護保険法上、国民健康保険団体連合会が行うことのできる介護保険事業関係業務として、正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->介護サービス事業者の指定"
            Sentakusi(1) = "<!- 2 On -->指定介護予防サービス事業の運営"
            Sentakusi(2) = "<!- 3 On -->市町村から委託を受けて行う第三者に対する損害賠償金の徴収又は収納"
            Sentakusi(3) = "<!- 4 On -->市町村から委託を受けて行う居宅サービス費の審査及び支払"
            Sentakusi(4) = "<!- 5 Off -->介護支援専門員の登録"
            GoTo Lbl_Kaitou
        End If


        ' The On markers on choices 4 and 5 make the key "45".
        If mm = 107013 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->地域支援事業について正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->地域支援事業は、必須事業である介護予防事業のほか、市町村が任意で実施することができる包括的支援事業や介護給付費適正化事業等から構成されている。"
            Sentakusi(1) = "<!- 2 Off -->介護予防事業は、第１号被保険者及び第２号被保険者を対象に実施される。"
            Sentakusi(2) = "<!- 3 Off -->包括的支援事業の財源構成は、介護保険給付に係るサービスとの類似性や連続性を考慮し、介護給付費と同一となっている。"
            Sentakusi(3) = "<!- 4 On -->介護予防事業のうち、介護予防特定高齢者施策は、特定高齢者把握事業によって選定された高齢者を対象として、通所型介護予防事業、訪問型介護予防事業及び介護予防特定高齢者施策評価事業を実施するものである。"
            Sentakusi(4) = "<!- 5 On -->市町村は自らの定めるところにより、地域支援事業の利用者に対して、利用料を請求することができる。"
            GoTo Lbl_Kaitou
        End If


        ' Choices 2 and 5 are On, so the key is "25".
        If mm = 107014 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->地域包括支援センターについて正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->老人介護支援センターの設置者は、包括的支援事業の委託を市町村から受けているかどうかにかかわらず、地域包括支援センターを設置することができる。"
            Sentakusi(1) = "<!- 2 On -->担当する区域における第１号被保険者の数おおむね３,０００人以上６,０００人未満の区分を基本にして、配置すべき人員の数が設定されている。"
            Sentakusi(2) = "<!- 3 Off -->介護予防の観点から、理学療法士又は作業療法士の配置が義務付けられている。"
            Sentakusi(3) = "<!- 4 Off -->包括的支援事業を実施するために設置される施設であるため、それ以外の事業を実施することはできない。"
            Sentakusi(4) = "<!- 5 On -->地域包括支援センター運営協議会は地域包括支援センターの適切、公正及び中立な運営を確保することを目的に、原則として、市町村ごとに設置される。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1, 3 and 5 give "135". The blank line before the jump changes
        ' nothing.
        If mm = 107015 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->要介護認定について正しいものはどれか。３つ選べ。"

            Sentakusi(0) = "<!- 1 On -->申請者の要介護認定等基準時間は、認定調査の結果から算出される。"
            Sentakusi(1) = "<!- 2 Off -->新規認定に係る調査については、市町村による調査実施を原則としているが、地域包括支援センター及び介護保険施設に委託することができる。"
            Sentakusi(2) = "<!- 3 On -->申請した被保険者の身体上・精神上の障害の原因である疾病・負傷の状況等について、主治医の意見を求めなければならない。"
            Sentakusi(3) = "<!- 4 Off -->被保険者に主治医がいない場合には、都道府県の指定する医師の診断を受けなければならない。"
            Sentakusi(4) = "<!- 5 On -->特定疾病は、いわゆる「末期がん」を含む１６疾病群である。"

            GoTo Lbl_Kaitou
        End If

        ' The key "25" comes from the On markers on choices 2 and 5.
        If mm = 107016 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->要介護認定について正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->一次判定は、認定調査の結果、主治医の意見書及び特記事項により行われる。"
            Sentakusi(1) = "<!- 2 On -->介護認定審査会は、審査・判定に当たって必要があると認めるときは、被保険者、家族、主治医等の関係者から意見を聴くことができる。"
            Sentakusi(2) = "<!- 3 Off -->市町村は、介護認定審査会が必要と認めた付帯意見に配慮する義務があるが、サービスの種類の指定を行うことはできない。"
            Sentakusi(3) = "<!- 4 Off -->更新申請に基づく一次判定の結果が更新前の認定と同じ場合は、更新前の認定がそのまま引き継がれる。"
            Sentakusi(4) = "<!- 5 On -->介護認定審査会の委員は、市町村長が任命し、任期は２年であり、委員には守秘義務が課せられている。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 4 and 5 give "245".
        If mm = 107017 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->要介護認定について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->市町村は、介護保険施設入所者の更新認定に係る調査について、指定居宅介護支援事業者に委託しなければならない。"
            Sentakusi(1) = "<!- 2 On -->被保険者は、災害等やむを得ない理由により有効期間満了前に更新認定申請をすることができなかった場合は、その理由のやんだ日から１月以内に限り申請することができる。"
            Sentakusi(2) = "<!- 3 Off -->市町村は、認定取消処分を行った場合には、被保険者から被保険者証を没収する。"
            Sentakusi(3) = "<!- 4 On -->被保険者は、有効期間満了前であっても、要介護状態の程度が大きく変化した場合には、要介護状態区分の変更の認定申請をすることができる。"
            Sentakusi(4) = "<!- 5 On -->介護認定審査会では、市町村に対する付帯意見として、要介護状態の軽減又は悪化の防止のために必要な療養に関する事項を述べることができる。"
            GoTo Lbl_Kaitou
        End If


        ' Choices 1, 3 and 4 are On, giving "134".
        If mm = 107018 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->要介護認定について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->更新認定の有効期間は、原則として１２月間である。"
            Sentakusi(1) = "<!- 2 Off -->市町村は、要支援者が要介護状態に該当すると認めるときは、職権により変更認定を行うことができる。"
            Sentakusi(2) = "<!- 3 On -->被保険者は、原則として、有効期間満了の日の６０日前から満了の日までの間に、要介護更新認定の申請を行うことができる。"
            Sentakusi(3) = "<!- 4 On -->市町村は、転入してきた要介護者から移転前市町村の要介護認定に係る事項を証明する書類を添えた申請がなされた場合、認定に当たり、介護認定審査会の審査・判定を省略できる。"
            Sentakusi(4) = "<!- 5 Off -->介護認定審査会の委員には、公平を期するため、市町村の職員を含むものとされている。"
            GoTo Lbl_Kaitou
        End If

        ' Choices 4 and 5 carry On, so the key is "45".
        If mm = 107019 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->居宅要介護者に対して行うアセスメントについて適切なものはどれか。２つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->アセスメントを行う主目的は、要介護者間のサービスの均一化、公平性を確保することである。"
            Sentakusi(1) = "<!- 2 Off -->要介護者の負担を軽減するため、市町村が行う認定調査に併せて実施することが原則である。"
            Sentakusi(2) = "<!- 3 Off -->専門職である市町村の保健師がアセスメントを行い、その結果を居宅サービス計画を作成する介護支援専門員に伝えることとなっている。"
            Sentakusi(3) = "<!- 4 On -->利用者の居宅を訪問し、利用者及びその家族に面接して、行わなければならない。"
            Sentakusi(4) = "<!- 5 On -->結果の記録については、２年間の保存が義務付けられている。"
            GoTo Lbl_Kaitou
        End If

        ' Again the last two choices are On, giving "45". The key matches 107019's only because
        ' each block's own data produces it; no code is shared.
        If mm = 107020 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->指定居宅介護支援事業者が作成する居宅サービス計画について正しいものはどれか。２つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->指定居宅介護支援事業所の管理者は、アセスメントとモニタリングに限っては、介護支援専門員以外の者に行わせることができる。"
            Sentakusi(1) = "<!- 2 Off -->作成依頼者の立場に立ち、その利益を最大限に活かすため、区分支給限度基準額を満たすように作成することが原則である。"
            Sentakusi(2) = "<!- 3 Off -->居宅サービス計画書の基準様式が示されていないのは、介護支援専門員の専門的判断と裁量を尊重するためである。"
            Sentakusi(3) = "<!- 4 On -->作成依頼者が他の居宅介護支援事業所者にも併せて居宅介護支援の依頼を行っていることが明らかな場合には、指定居宅支援事業者は作成を拒むことができる。"
            Sentakusi(4) = "<!- 5 On -->作成に際して、その作成依頼者が要介護認定を受けている場合は、要介護度を確かめることが必要となる。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1 and 5 leave a gap in the digits, so the key is "15".
        If mm = 107021 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->居宅介護支援について正しいものはどれか。２つ選べ。"

            Sentakusi(0) = "<!- 1 On -->利用者は、居宅介護サービス計画費を現物給付として受けるためには、あらかじめ居宅介護支援を受ける旨を市町村に届け出る必要がある。"
            Sentakusi(1) = "<!- 2 Off -->利用者は、居宅サービス計画の作成を依頼する指定居宅介護支援事業者名を、当該地域を包括している地域包括支援センターに届け出なければならない。"
            Sentakusi(2) = "<!- 3 Off -->指定居宅介護支援事業者は、あらかじめ、居宅サービス計画原案を交付して、利用者の同意を得た上でなければ居宅介護支援を開始してはならない。"
            Sentakusi(3) = "<!- 4 Off -->指定居宅介護支援事業者は、あらかじめ、介護支援専門員の専門的判断を尊重するべき旨の説明を行い、文書で利用者の同意を得なければならない。"
            Sentakusi(4) = "<!- 5 On -->指定居宅介護支援事業者の運営規定や重要事項の説明は、利用者が、事業者を選択するかどうかの判断に資するために行われる。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 4 and 5 give "245".
        If mm = 107022 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->居宅サービス計画に係るモニタリングについて正しいものはどれか。３つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->居宅サービス計画原案の作成に不可欠である。"
            Sentakusi(1) = "<!- 2 On -->居宅サービス計画の実施状況などを把握するものなので、本来、利用者側の特段の事情のない限り、必要に応じて月１回以上、行われるものである。"
            Sentakusi(2) = "<!- 3 Off -->介護支援専門員が責任を持って面接するものなので、指定居宅サービス事業者等からの連絡は含まれない。"
            Sentakusi(3) = "<!- 4 On -->利用者についての継続的なアセスメントを含む。"
            Sentakusi(4) = "<!- 5 On -->目標達成の状況把握を含む。"
            GoTo Lbl_Kaitou
        End If

        ' The blank lines between the assignments change nothing. Choices 3 and 5 are On, giving
        ' "35".
        If mm = 107023 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->要介護者に対する介護支援専門員の対応として、より適切なものはどれか。２つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->民生委員から「認知症がひどいらしくて近所から苦情が来てるし、失火の危険もあるので、老人ホームに入れてほしい。」との連絡があったので、居宅介護支援事業所内で協議した結果、直ちに介護老人福祉施設に入所申請を行った。"

            Sentakusi(1) = "<!- 2 Off -->民生委員から「長い間、風呂に入っておらず異臭がする老人がいるので何とかして欲しい。」との連絡があったが、「契約していない方なので、援助できない。」と直ちに回答した。"

            Sentakusi(2) = "<!- 3 On -->「利用者からセクシャルハラスメントを受けている。」と訪問介護員から相談があったので、その訪問介護員が所属する事業所のサービス提供責任者に利用者宅を同行訪問するよう依頼した。"

            Sentakusi(3) = "<!- 4 Off -->利用者の妻が利用者本人にどうしても会わせてくれず、状況把握ができないため、直ちに契約を解除した。"

            Sentakusi(4) = "<!- 5 On -->短期入所生活介護の利用者が、どうしても家に帰らない。「このまま入所申請するからここにいさせてくれ。」と希望している。本人の意思を尊重するのが本来だが、まずは自宅に連絡を取り、事情を聞きに行くことにした。"

            GoTo Lbl_Kaitou
        End If

        ' The stem holds a whole case description in one string, numbers included. On markers on
        ' choices 1, 3 and 4 give "134".
        If mm = 107024 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->Aさん（78歳）は、要介護1で、介護サービスの利用を希望してきた。訪問の結果、介護サービスは現在利用していないが、家事が大変になってきたと訴えている。同居する息子（43歳）は、軽度の精神障害を有していると思われるが受診はしておらず、自宅に引きこもりがちであるという。介護支援専門員の対応として、より適切なものはどれか。３つ選べ。"

            Sentakusi(0) = "<!- 1 On -->アセスメントを踏まえ、精神保健福祉にも豊富な経験と実績を有する同一法人の訪問介護事業所の利用が適切と考え、その事業所の訪問介護を居宅サービス計画原案に位置付けた。"

            Sentakusi(1) = "<!- 2 Off -->在宅生活の継続に不安を感じたので、息子とともに特定施設（有料老人ホーム）へ住み替えることを提案した。"

            Sentakusi(2) = "<!- 3 On -->Aさん宅の了承を得た上、保健所に連絡を取り、保健師による訪問を依頼した。"

            Sentakusi(3) = "<!- 4 On -->息子も含めた家庭の状況が気になったので、モニタリングの頻度を通常よりも多くすることとした。"

            Sentakusi(4) = "<!- 5 Off -->Aさんの家事負担の軽減を図るため、息子を入院させてくれる病院を探した。"

            GoTo Lbl_Kaitou
        End If

        ' This stem is also a case description. Choices 2 and 4 are On, so the key is "24".
        If mm = 107025 Then
            wmon = ""
            wmon = wmon + "介護支援分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->Aさん（80歳）は、要介護1で、息子の妻と孫の3人暮らしである。息子は既に死亡している。Aさんは、軽い認知症であるが、日中は独居である。週1回のデイサービスに加えて、地域のNPOと民生委員が主催する会食会へ月に1回参加している。民生委員から、Aさんの孫には薬物依存の過去があり、「孫はAさんにひどい暴言を続けているようだ。」との連絡があった。介護支援専門員の対応として、より適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->虐待を受けている高齢者を発見した場合は、通報義務があるため、直ちに警察と地域包括支援センターの職員へ通報した。"
            Sentakusi(1) = "<!- 2 On -->民生委員の話が気になったので、念のため、地域包括センターの社会福祉士とともに、Aさんの自宅を訪問し、自宅での生活状況や家族関係等を確認した。"

            Sentakusi(2) = "<!- 3 Off -->民生委員の話から、孫の暴言がAさんに心理的苦痛を与えているようであるが、暴言や介護放棄でないことから、虐待とはいえないと判断した。"

            Sentakusi(3) = "<!- 4 On -->孫の暴言には精神的な原因があると思われたので、保健所へ連絡した。"

            Sentakusi(4) = "<!- 5 Off -->市町村への通報を行うに当たり、虐待の証拠として、NPOに対して、Aさんにあざ等があれば、写真を撮るよう指示した。"

            GoTo Lbl_Kaitou
        End If

        ' This is the first block of the second range. Each choice joins a description to a term
        ' with a run of hyphens, and those hyphens are plain text that appears on the page as
        ' written. On markers on choices 2 and 5 give "25".
        If mm = 107026 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->尿失禁について、より適切なものの組み合わせはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->経産婦に多く、咳などで腹に力が加わると漏れるが、気を付ければ正常の排尿ができる。----溢流性尿失禁"
            Sentakusi(1) = "<!- 2 On -->意識障害があり、排尿したことが分からない。--------------------------------------------機能性尿失禁"
            Sentakusi(2) = "<!- 3 Off -->尿はだらだらと連続的に少量ずつ漏れる------------------------------------------------切迫性尿失禁"
            Sentakusi(3) = "<!- 4 Off -->前立腺肥大などによる尿閉が原因で起こる。--------------------------------------------腹圧性尿失禁"
            Sentakusi(4) = "<!- 5 On -->膀胱に尿がたまっても分からず、本人の意思と関わりなく失禁してしまう。------------------反射性尿失禁"
            GoTo Lbl_Kaitou
        End If

        ' The choices are hyphen-joined pairs again. On markers on choices 1, 3 and 4 give "134".
        If mm = 107027 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->褥瘡の発生要因とその予防策として、より適切なものの組み合わせはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->体位変換が困難な場合の体重による皮膚の圧迫-----エアマットなどの予防用具使用"
            Sentakusi(1) = "<!- 2 Off -->堅いシーツや衣類などによる皮膚の摩擦------------マッサージ"
            Sentakusi(2) = "<!- 3 On -->栄養不良-------------------------------------状態に応じた栄養補給"
            Sentakusi(3) = "<!- 4 On -->汗などによる持続的な皮膚の湿潤-----------------入浴や清拭によるスキンケア"
            Sentakusi(4) = "<!- 5 Off -->便失禁などによる不潔な皮膚状態-----------------クッションによる皮膚の保護"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2 and 5 give "25".
        If mm = 107028 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->高齢者の栄養・食生活について適切なものはどれか。２つ選べ。"

            Sentakusi(0) = "<!- 1 Off -->高齢者の低栄養の予防や改善には、専門的な栄養管理が必要なので、介護予防サービス計画は管理栄養士が作成する。"
            Sentakusi(1) = "<!- 2 On -->咀嚼力の低下等により十分な食事摂取が確保できない場合には、食事の回数を多くしたり、補食を検討することが必要である。"
            Sentakusi(2) = "<!- 3 Off -->高齢者は、食事時間や食事形態等が異なり、共に食事をしている人たちに遠慮する場合が多いため、一人で食事をさせた方がよい。"
            Sentakusi(3) = "<!- 4 Off -->栄養・食生活アセスメントの測定項目のひとつである食事調査とは、既往歴、現病歴から現在の栄養状態を評価することである。"
            Sentakusi(4) = "<!- 5 On -->高齢者では、栄養管理に加えて、食事を通しての自立や生きる希望を持てるような支援が必要である。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 4 and 5 give "245".
        If mm = 107029 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->精神に障害のある高齢者について適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->気分障害の症状の出現や再燃は、環境の変化に影響を受けるが、睡眠の量や質には影響を受けない。"
            Sentakusi(1) = "<!- 2 On -->神経症の者の頭痛、腹痛などの不定愁訴やチックなどの原因は、日常生活の中での不安であることが多い。"
            Sentakusi(2) = "<!- 3 Off -->統合失調症の者には幻覚、妄想などの症状が現れにくいため、服薬を継続しなくてもよい。"
            Sentakusi(3) = "<!- 4 On -->アルコール依存症の者には、酒を飲まない環境を整備するとともに、本人が飲んでいないときに、立ち直りのための支援を行う必要がある。"
            Sentakusi(4) = "<!- 5 On -->知的障害がある者の理解力や日常生活行動の状況は、一人ひとり異なるため、その者が理解できる言葉や伝え方に留意する必要がある。"
            GoTo Lbl_Kaitou
        End If

        ' Choices 1, 4 and 5 are On, giving "145".
        If mm = 107030 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->高齢者の終末期に関することとして、より適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->臨死期においては、本人を安心させるため、本人への声かけを促すなど家族に対する働きかけが重要となる。"
            Sentakusi(1) = "<!- 2 Off -->高齢者の状態が悪化した場合、医療を受けるかどうかの判断は、本人の意思よりも、残される家族の意思が優先されるべきである。"
            Sentakusi(2) = "<!- 3 Off -->死の看取りに関する考え方として、苦しみの軽減・除去を最優先し、その結果、死期を早める場合があるのはやむを得ない。"
            Sentakusi(3) = "<!- 4 On -->死の直前の呼吸の状態は、通常まず下顎呼吸が起こり、その後、ゆっくりとした深い呼吸となり、最終的には呼吸停止が起こるという経過をたどる。"
            Sentakusi(4) = "<!- 5 On -->在宅ホスピスケアでは、苦痛の緩和、患者と家族に安心を与えること、日常生活、自然な経過などを重視した医療を行う。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 3 and 5 give "35".
        If mm = 107031 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->リハビリテーションについて適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->通所リハビリテーションは、介護老人福祉施設と介護老人保健施設で実施される。"
            Sentakusi(1) = "<!- 2 Off -->訪問リハビリテーションは、心身び障害があるため外来・通所リハビリテーションが困難な高齢者のみを対象としている。"
            Sentakusi(2) = "<!- 3 On -->訪問リハビリテーションにおいては、福祉用具の利用や住宅改修について、専門的立場から適切な助言を提供することも重要である。"
            Sentakusi(3) = "<!- 4 Off -->通所リハビリテーションにおいては、常に理学療法士がリハビリテーションの計画を立案し、作業療法士、言語聴覚士、介護福祉士等に指示を行う。"
            Sentakusi(4) = "<!- 5 On -->訪問リハビリテーションにおいては、ある程度、要介護度別に重点的目標を設定することが可能である。このうち要支援者では、一般的に予防的リハビリテーションが主体となる。"
            GoTo Lbl_Kaitou
        End If

        ' Choices 2 and 3 are On, so the key is "23".
        If mm = 107032 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->在宅医療について、より適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->がん性疼痛のコントロールは、経口薬剤を使用しても困難であり、頻回の注射による鎮静が欠かせない。"
            Sentakusi(1) = "<!- 2 On -->人工呼吸器を装着している場合には、急変時や機器の故障時のため、主治医や呼吸器供給業者への連絡体制を確認しておく。"
            Sentakusi(2) = "<!- 3 On -->在宅酸素療法を実施している場合には、禁煙を徹底することが重要である。"
            Sentakusi(3) = "<!- 4 Off -->点滴回路（点滴ルート）にフィルターを用いて在宅中心静脈栄養を行っている場合には、感染の危険性はない。"
            Sentakusi(4) = "<!- 5 Off -->経管栄養を実施している場合は、栄養がすべて吸収されるために、便秘や下痢の心配はない。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1, 3 and 4 give "134".
        If mm = 107033 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->居宅療養管理指導について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->居宅療養管理指導を含む居宅サービス計画を作成するに当たっては、利用者の居宅において、医師等を含むサービス担当者会議を開催することができる。"
            Sentakusi(1) = "<!- 2 Off -->介護支援支援門員は、居宅療養管理指導を行う医師に対して、居宅療養管理指導以外のサービスについて意見を聴くことはできない。"
            Sentakusi(2) = "<!- 3 On -->居宅療養管理指導は、区分支給限度基準額が適用されないサービスである。"
            Sentakusi(3) = "<!- 4 On -->居宅療養管理指導を行う管理栄養士は、利用者ごとの栄養ケア計画を作成し、これに従い栄養管理を行う。"
            Sentakusi(4) = "<!- 5 Off -->居宅療養管理指導を行う薬剤師は、病院・診療所に勤務する薬剤師に限られる。"
            GoTo Lbl_Kaitou
        End If

        ' The last three choices are On, giving "345".
        If mm = 107034 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->訪問リハビリテーション及び介護予防訪問リハビリテーションについて適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->医療機関や施設でリハビリテーションを受けていた者については、そのプログラムをそのまま訪問リハビリテーション計画とするのがよい。"
            Sentakusi(1) = "<!- 2 Off -->訪問リハビリテーションとは、病院・診療所、介護老人保健施設、訪問看護ステーションから理学療法士、作業療法士が訪問するサービスである。"
            Sentakusi(2) = "<!- 3 On -->介護予防訪問リハビリテーションは、心身機能の維持回復と生活機能の維持又は向上に重点を置く。"
            Sentakusi(3) = "<!- 4 On -->リハビリテーションマネジメント加算が算定される場合であって、退院もしくは退所日から一定期間内において、指定訪問リハビリテーションを行った場合には、介護報酬に短期集中リハビリテーション実施加算が算定される。"
            Sentakusi(4) = "<!- 5 On -->リハビリテーションマネジメント加算をするためには、医師、理学療法士、作業療法士その他の職種が、訪問リハビリテーション実施計画を共同して作成する必要がある。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1, 3 and 4 give "134". The arrows in choice 3 are ordinary
        ' characters and reach the HTML unchanged.
        If mm = 107035 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->次の記述について適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->薬剤管理指導は、薬剤の効果の適切な把握、副作用の未然防止・早期発見等を行い、薬剤の適正使用の推進を目的としたものである。"
            Sentakusi(1) = "<!- 2 Off -->加齢に伴うさまざまな生理・生体現象の変化は、薬の生体内での作用（吸収、代謝、分布、排泄等）に影響を与えることはない。"
            Sentakusi(2) = "<!- 3 On -->体内における食物摂取の過程は、食欲→摂食→咀嚼→嚥下→消化・吸収→排泄の順である。"
            Sentakusi(3) = "<!- 4 On -->口腔のケアを適切に行うには、口腔の状況だけでなく歯磨き、義歯の着脱、義歯の清掃について、要介護者の自立度についても評価を行う必要がある。"
            Sentakusi(4) = "<!- 5 Off -->義歯の清掃は、常に、歯磨き剤と歯ブラシによる化学的清掃と義歯洗浄剤による機械的清掃の組み合わせが必要である。"
            GoTo Lbl_Kaitou
        End If

        ' Choices 1 and 5 are On, so the key is "15".
        If mm = 107036 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護保険の訪問看護について適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 On -->訪問看護師が行う残存機能を活かした入浴介助や排せつ介助などの生活支援も、リハビリテーションに含まれる。"
            Sentakusi(1) = "<!- 2 Off -->特別管理加算を含めた居宅サービス計画を作成すれば、在宅で療養している要介護者は、２４時間いつでも訪問看護によるサービスを受けることができる。"
            Sentakusi(2) = "<!- 3 Off -->訪問看護の対象者は、リハビリテーションを必要とし、要介護認定を受けている高齢者である。"
            Sentakusi(3) = "<!- 4 Off -->訪問看護の役割には、介護負担の軽減を図るため、必要な時に家族関係の調整を行い、介護できる家族環境を整える家族支援は含まない。"
            Sentakusi(4) = "<!- 5 On -->訪問看護の役割には、在宅療養者が気持ちよく生活できるよう、食事・排泄・清潔などの基本的な生活を整えるケアが含まれる。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2 and 5 give "25".
        If mm = 107037 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->在宅での医療管理について適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->人工透析には、大きく分けて血液透析と腹膜透析があり、腹膜透析を行う場合、週３回程度の定期的な通院が必要となる。"
            Sentakusi(1) = "<!- 2 On -->在宅酸素療法が適用される疾患としては、慢性閉塞性肺疾患が最も多い。"
            Sentakusi(2) = "<!- 3 Off -->在宅成分栄養経管栄養療法は、経口摂取ができない患者に高カロリー液を輸液する方法である。"
            Sentakusi(3) = "<!- 4 Off -->前立腺肥大症、膀胱頚部硬化症及び尿道狭窄が原因で自然排尿が困難な場合には、膀胱留置カテーテル法による排尿管理を第一に考える。"
            Sentakusi(4) = "<!- 5 On -->在宅人工呼吸療法は、主として神経難病や長期の意識障害を持つ者に利用される。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1, 2 and 4 give "124".
        If mm = 107038 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->高齢者の虐待について適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->被虐待高齢者は、男性より女性が多く、また、認知症のある者の方がない者より多い傾向がある。"
            Sentakusi(1) = "<!- 2 On -->今すぐには生命に危険はないが、医療を必要とするほどの外傷があったり、そのような外傷を受ける可能性が高いと考えられる場合は、緊急介入の必要性が高いと判定される。"
            Sentakusi(2) = "<!- 3 Off -->虐待の発見又は、疑いのある状態に直面したサービス提供事業者等は、窓口機関に通報した後は、市町村が第一義的に責任をもって対応するため、対応をしてはいけない。"
            Sentakusi(3) = "<!- 4 On -->徘徊をする認知症高齢者に対して、ひもでいすに固定したり、部屋に鍵をかけたり、向精神薬により行動を制限することは、安全を確保するためであっても、身体拘束となる。"
            Sentakusi(4) = "<!- 5 Off -->高齢者虐待の種類には、身体的虐待、性的虐待、心理的虐待、経済的虐待、介護放棄（ネグレクト）がある。このうち最も多いのは、経済的虐待である。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1, 3 and 5 give "135".
        If mm = 107039 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護老人保健施設及び短期入所療養介護について適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->介護老人保健施設においては、在宅復帰を目指す施設としての役割のため、短期入所療養介護、通所リハビリテーションなどの事業などが提供される。"
            Sentakusi(1) = "<!- 2 Off -->介護予防短期入所療養介護は、施設サービスであるので、要支援者は利用できない。"
            Sentakusi(2) = "<!- 3 On -->介護老人保健施設は、地方公共団体、医療法人、社会福祉法人、その他厚生労働大臣が定めた者が開設することができる。"
            Sentakusi(3) = "<!- 4 Off -->短期入所療養介護の最大の役割は、必要な医療を中心に行い、在宅復帰のためのリハビリテーションを行うことである。"
            Sentakusi(4) = "<!- 5 On -->短期入所療養介護においては、ターミナルケアを実施することも可能である。"
            GoTo Lbl_Kaitou
        End If

        ' This is the last number in the 107026–107040 range. On markers on choices 4 and 5 give
        ' "45".
        If mm = 107040 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護療養型医療施設について適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->利用者が長期療養を必要とする要介護者であるため、在宅復帰を目指した取組みを行う必要はない。"
            Sentakusi(1) = "<!- 2 Off -->提供される基本的なサービスは医療であり、利用者の生活に配慮する必要はない。"
            Sentakusi(2) = "<!- 3 Off -->介護療養型医療施設の需要が増すことから、今後、病床数の大幅な増加が予定されている。"
            Sentakusi(3) = "<!- 4 On -->利用者に行われるべきリハビリテーションは、主として維持期のリハビリテーションである。"
            Sentakusi(4) = "<!- 5 On -->退院時に利用者や家族等に療養上の指導を行った場合、一定の要件の下、介護報酬の加算が算定できる。"
            GoTo Lbl_Kaitou
        End If

        ' This is the first of the five numbers given the 総合 label at the top. Each choice pairs a
        ' test result with a condition through a run of hyphens. On markers on choices 1, 3 and 5
        ' give "135".
        If mm = 107041 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->検査結果と身体状況又は疾患名との組み合わせについて適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->血清アルブミン値の低下----------低栄養"
            Sentakusi(1) = "<!- 2 Off -->血清クレアチニン値の低下--------腎機能低下"
            Sentakusi(2) = "<!- 3 On -->γ-GTP値の上昇---------------アルコール性肝炎"
            Sentakusi(3) = "<!- 4 Off -->HDL-コレステロール値の上昇-----高脂血症"
            Sentakusi(4) = "<!- 5 On -->血小板数の低下----------------出血傾向"
            GoTo Lbl_Kaitou
        End If

        ' Choices 1 and 2 are On, so the key is "12".
        If mm = 107042 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->感染症について適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 On -->高齢者の肺炎においては、食欲低下、全身倦怠感などの非特異的な初期症状を示すことが少なくない。"
            Sentakusi(1) = "<!- 2 On -->高齢者において、本人が予防接種を受けることを希望しない場合は、予防接種法に基づくインフルエンザ予防接種を行うことはできない。"
            Sentakusi(2) = "<!- 3 Off -->高齢者の誤嚥性肺炎の予防のためには、まず抗菌薬の投与が必要である。"
            Sentakusi(3) = "<!- 4 Off -->ノロウイルス感染症が疑われる高齢者の嘔吐物処理に際しては、手袋のみ着用すればよい。"
            Sentakusi(4) = "<!- 5 Off -->高齢者が感染症による下痢をしている場合は、水分摂取は控えなければならない。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 4 and 5 give "45".
        If mm = 107043 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->認知症について、より適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->認知症の症状は、記銘力や記憶力の障害、見当識障害、判断力や理解力の低下等であり、運動障害や嚥下障害はほとんどみられない。"
            Sentakusi(1) = "<!- 2 Off -->アルツハイマー病の場合、CTスキャンの所見としては、脳室が縮小する。"
            Sentakusi(2) = "<!- 3 Off -->認知症ケアは、他者との交流を持ち続けることが重要であるため、「よりそうケア」よりは「あたえるケア」を基本として行う。"
            Sentakusi(3) = "<!- 4 On -->認知症高齢者を介護する家族に対するケアとしては、孤立した状態を避けるため、ボランティア等による地域での見守りのシステムを作ることも有効である。"
            Sentakusi(4) = "<!- 5 On -->認知症は、早期のケアが有効であるので、症状が出現したら早期に専門機関を受診する必要がある。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2 and 4 give "24".
        If mm = 107044 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->栄養摂取のあり方について適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->肥満の場合の食事療法は、摂取エネルギーだけでなく、その他の栄養素も必要量未満に制限する。"
            Sentakusi(1) = "<!- 2 On -->低栄養状態では、疾病が悪化し、褥瘡が発生しやすくなる。"
            Sentakusi(2) = "<!- 3 Off -->鉄欠乏性貧血がある場合には、鉄を多く含む食品と同時に、脂肪を充分に摂取する。"
            Sentakusi(3) = "<!- 4 On -->糖尿病で肝炎を合併している場合には、エネルギー総摂取量を制限しつつ、蛋白質をやや多めに摂取するようにする。"
            Sentakusi(4) = "<!- 5 Off -->低蛋白血症の場合は、エネルギーの総摂取量を制限する。"
            GoTo Lbl_Kaitou
        End If

        ' This is the last block before the third range. On markers on choices 1, 3 and 4 give
        ' "134".
        If mm = 107045 Then
            wmon = ""
            wmon = wmon + "保健医療サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->緊急時の対応等について適切なものはどれか。３つえらべ。"
            Sentakusi(0) = "<!- 1 On -->意識レベルは、全身状態とバイタルサインと並んで患者の重症度や緊急性の指標となる。"
            Sentakusi(1) = "<!- 2 Off -->意識レベルを測る指標として、我が国では３-３-９度方式（Japan"
            Sentakusi(2) = "<!- 3 On -->高齢者の入浴中の死亡事故は、特に冬場に多い。"
            Sentakusi(3) = "<!- 4 On -->窒息では数分以内に心肺停止に陥るため、介護者など傍らにいるものが早急に異物除去を試みる必要がある。"
            Sentakusi(4) = "<!- 5 Off -->「心肺蘇生のABC」とは、気道確保、人工呼吸、静脈路確保の３つを指す。"
            GoTo Lbl_Kaitou
        End If

        ' This is the first block of the 107046–107060 range. Choices 1 and 3 are On, giving "13".
        If mm = 107046 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->相談面接を行う際の相談援助者の基本姿勢として、より適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 On -->クライエントとの面接においては、円滑なコミュニケーションを図るため、身だしなみにも気を配る。"
            Sentakusi(1) = "<!- 2 Off -->聴覚に障害のあるクライエントと面接をする際には、クライエントと筆談で話をするよりも、その介護者と話をする。"
            Sentakusi(2) = "<!- 3 On -->クライエントは相談援助者側の反応に影響を受けるので、相談援助者自身の反応の仕方に注意する。"
            Sentakusi(3) = "<!- 4 Off -->聞き逃しのないように、アセスメントシートの項目の順番に従い、すべての項目について質問する。"
            Sentakusi(4) = "<!- 5 Off -->強い怒りを表出しているクライエントとの面接では、共感し、一緒に怒りを共有する。"
            GoTo Lbl_Kaitou
        End If


        ' On markers on choices 1, 2 and 4 give "124".
        If mm = 107047 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->集団援助技術（ソーシャルグループワーク）について、より適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->問題を抱えるメンバー同士の相互作用が、問題解決への動機付けになる。"
            Sentakusi(1) = "<!- 2 On -->メンバーが、他のメンバーから新たな対処方法を学ぶ事ができる。"
            Sentakusi(2) = "<!- 3 Off -->黙って発言しないメンバーは、グループにいる意味がない。"
            Sentakusi(3) = "<!- 4 On -->グループ内に複数の小グループができることは、集団過程（グループプロセス）の一つである。"
            Sentakusi(4) = "<!- 5 Off -->メンバーの主体的な活動を尊重し、ワーカーは意図的に介入しない。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1, 3 and 4 give "134". Choices 3 and 4 differ only in their
        ' closing clause, and each still carries its own marker.
        If mm = 107048 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->通所介護について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->通所介護は、利用者の社会的孤立感の解消・心身の機能の維持、家族の介護負担の軽減等を目的としており、入浴や食事など個別のサービス提供のみを主目的とするものではない。"
            Sentakusi(1) = "<!- 2 Off -->介護支援専門員が作成する通所介護計画（療養通所介護の場合は、療養通所介護計画）に基づき、サービスが提供されなければならない。"
            Sentakusi(2) = "<!- 3 On -->通所介護（療養通所介護を除く。）の介護報酬は、要介護度によって異なっている。"
            Sentakusi(3) = "<!- 4 On -->通所介護（療養通所介護を除く。）の介護報酬は、利用者数の規模によって異なっている。"
            Sentakusi(4) = "<!- 5 Off -->難病等やがん末期の要介護者を対象にした療養通所介護とは、療養病床を持つ病院のみに併設された専用の部屋で行うものをいう。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 4 and 5 give "245".
        If mm = 107049 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護支援専門員が要介護者に福祉用具貸与の活用を勧めるに当たって、より適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->歩行にふらつきがある場合は、積極的に車いすを利用することが望ましい旨を説明した。"
            Sentakusi(1) = "<!- 2 On -->車いすを選ぶ際は、本人の身体機能や体格、使用目的に合ったものを選択するよう助言した。"
            Sentakusi(2) = "<!- 3 Off -->畳の生活からベッドの生活への転換が望ましくなった要介護者に、福祉用具貸与の対象となる特殊寝台を活用するように勧めた。"
            Sentakusi(3) = "<!- 4 On -->福祉用具の種類を決めるときには、通っている通所リハビリテーション事業所の理学療法士・作業療法士に相談して、決めることにした。"
            Sentakusi(4) = "<!- 5 On -->福祉用具貸与事業者の選定に当たっては、価格だけではなく、用具の調整や使用方法の説明をきちんとしてくれる事業者を選ぶよう勧めた。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 3 and 4 give "234".
        If mm = 107050 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護支援専門員が要介護者に住宅改修を勧めるに当たって、より適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->玄関前の入口に動力により段差を解消する機器を設置する工事も、住宅改修費の支給対象になる旨を説明した。"
            Sentakusi(1) = "<!- 2 On -->立ち上がりが困難な利用者に、和式便器を洋式便器に替える工事をすることを勧めた。"
            Sentakusi(2) = "<!- 3 On -->車いすの利用者に、段差解消の工事をあわせて、トイレなど必要な箇所に、手すりの設置工事をすることを勧めた。"
            Sentakusi(3) = "<!- 4 On -->事前に、住宅改修の内容や箇所・規模を記した書類や住宅改修理由書などを付けて、市町村に申請しなくてはならない旨を説明した。"
            Sentakusi(4) = "<!- 5 Off -->市町村が指定する指定住宅改修専門事業者に、住宅改修工事を依頼するよう勧めた。"
            GoTo Lbl_Kaitou
        End If

        ' The stem names no topic. Choices 1 and 5 are On, giving "15".
        If mm = 107051 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 On -->ケアハウスは、老人福祉法に定める老人福祉施設である軽費老人ホームの一つである。"
            Sentakusi(1) = "<!- 2 Off -->有料老人ホームでは、介護が必要になった場合に、介護を理由に退去を求めることができない。"
            Sentakusi(2) = "<!- 3 Off -->有料老人ホーム内で介護保険によるサービスを提供しようとする場合には、その有料老人ホームを経営する者が、特定施設入居者生活介護の事業者の指定を受けなくてはならない。"
            Sentakusi(3) = "<!- 4 Off -->特定施設入居者生活介護のサービスを提供できる有料老人ホームでは、特定施設入居者生活介護の介護報酬に係る利用者負担分以外の費用を利用者から求めてはならない。"
            Sentakusi(4) = "<!- 5 On -->特定施設入居者生活介護の事業者は、あらかじめ、協力医療機関を定めるとともに、協力歯科医療機関の確保に努めなければならない。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1, 3 and 5 give "135".
        If mm = 107052 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護予防訪問介護について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->サービス提供責任者は、少なくとも１月に１回、利用者の状態やサービスの提供状況について、介護予防サービス計画を作成した介護予防支援事業者に報告する。"
            Sentakusi(1) = "<!- 2 Off -->家事の代行を中心として行うサービスである。"
            Sentakusi(2) = "<!- 3 On -->サービスの提供に当たっては、利用者が主体的に事業に参加するよう、適切な働きかけに努めなければならない。"
            Sentakusi(3) = "<!- 4 Off -->サービスの提供に当たっては、利用者の希望にかかわらず、運動機能向上への取り組みを実施すべきである。"
            Sentakusi(4) = "<!- 5 On -->必要とされる訪問頻度に応じた、１月当たりの介護報酬が決められている。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2 and 4 give "24".
        If mm = 107053 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->認知症対応型共同生活介護について、より適切なものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->利便性や衛生面に配慮し、あらかじめ備え付けの家具等を用い、居室には私物を置かないことが望ましい。"
            Sentakusi(1) = "<!- 2 On -->一人ひとりの好みや力を活かしながら、利用者と職員が、一緒に、食事、片付けなどの家事をすることが望ましい。"
            Sentakusi(2) = "<!- 3 Off -->認知症の者は金銭の管理が困難なので、金銭は所持させないほうがよい。"
            Sentakusi(3) = "<!- 4 On -->家族、知人、友人等の本人のなじみの人がいつでも気軽に訪問でき、本人が心地よく過ごせるよう工夫することが望ましい、"
            Sentakusi(4) = "<!- 5 Off -->入居者が自由に出入りできないように、居室に鍵をかけたり、日中でも玄関に鍵をかけたりすることが望ましい。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 1 and 4 give "14".
        If mm = 107054 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->夜間対応型訪問介護について正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 On -->定期巡回サービス、オペレーションセンターサービス、及び随時訪問サービスを一括して行うものである。"
            Sentakusi(1) = "<!- 2 Off -->利用者は、一人暮らしの高齢者に限られる。"
            Sentakusi(2) = "<!- 3 Off -->要支援者も利用することができる。"
            Sentakusi(3) = "<!- 4 On -->夜間対応型訪問介護事業者は、オペレーションセンターサービスを利用する者にケアコール端末を配布しなければならない。"
            Sentakusi(4) = "<!- 5 Off -->夜間対応型訪問介護事業者は、必ず、オペレーションセンターサービスを実施するためのオペレーションセンターを設置しなければならない。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 4 and 5 give "245".
        If mm = 107055 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->地域密着型サービスに係る運営推進会議について適切なものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->地域密着型サービス事業者は、サービスの提供に当たっては、必ず、運営推進会議を設置しなければならない。"
            Sentakusi(1) = "<!- 2 On -->運営推進会議の設置目的には、事業者による利用者の「抱え込み」を防止することもある。"
            Sentakusi(2) = "<!- 3 Off -->運営推進会議には、地域密着型サービス事業者の運営の独立性を図る観点から、市町村職員や地域包括支援センター職員は参加することができない。"
            Sentakusi(3) = "<!- 4 On -->運営推進会議は、おおむね２月に１回は、開催しなければならない。"
            Sentakusi(4) = "<!- 5 On -->地域密着型サービス事業者は、運営推進会議の記録を作成し、公表しなければならない。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2, 3 and 4 give "234".
        If mm = 107056 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->ユニット型介護老人福祉施設について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->原則として定員１名の少数の居室によって構成される場所を、ユニットと呼んでいる。"
            Sentakusi(1) = "<!- 2 On -->入居前の居宅での生活と入居後の生活が連続したものとなるよう、配慮しなければならないとされている。"
            Sentakusi(2) = "<!- 3 On -->昼間は一つのユニットごとに、常勤１名以上、夜間は二つのユニットごとに１名以上の介護職員又は看護職員を配置することが必要である。"
            Sentakusi(3) = "<!- 4 On -->一つのユニットごとに、常勤のユニットリーダーを配置することになっている。"
            Sentakusi(4) = "<!- 5 Off -->ユニット型介護老人福祉施設に入所している者に係る介護報酬は、ユニット型の形態をとらない介護老人福祉施設に入所している者に係る介護報酬と同一である。"
            GoTo Lbl_Kaitou
        End If

        ' Choices 2 and 3 are On, so the key is "23".
        If mm = 107057 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->介護保険と生活保護の関係について正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->生活保護を受給する被保険者が通所介護サービスを利用した時の昼食代は、介護扶助から支給される。"
            Sentakusi(1) = "<!- 2 On -->生活保護を受給する被保険者には、介護保険施設の入退所に係る移送費が、介護扶助から支給される場合がある。"
            Sentakusi(2) = "<!- 3 On -->介護保険施設に入所している生活保護受給者には、生活扶助として、介護施設入所者基本生活費が支給される。"
            Sentakusi(3) = "<!- 4 Off -->生活保護を受給する被保険者が居宅サービス計画の作成を依頼する場合には、その費用は介護扶助から支給される。"
            Sentakusi(4) = "<!- 5 Off -->介護扶助には、介護予防に関する給付は含まれない。"
            GoTo Lbl_Kaitou
        End If

        ' The first three choices are On, giving "123".
        If mm = 107058 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->成年後見制度について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->成年被後見人が自ら行った契約のうち本人にとって不利益なものは、原則として、取り消すことができる。"
            Sentakusi(1) = "<!- 2 On -->保佐人は、重要な財産を処分するなどの本人が行おうとしている一定の行為に対して、同意権をもっている。"
            Sentakusi(2) = "<!- 3 On -->保佐人は、本人の同意のもと、家庭裁判所の審判を経て、本人に代わって様々なことを行う代理権を得ることができる。"
            Sentakusi(3) = "<!- 4 Off -->任意後見制度における任意後見人は、公証人の中から選任される。"
            Sentakusi(4) = "<!- 5 Off -->任意後見制度では、任意後見監督人の判断により、任意後見人を解任することができる。"
            GoTo Lbl_Kaitou
        End If

        ' On markers on choices 2 and 5 give "25".
        If mm = 107059 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            Mondai = "<! 0 ->地域福祉権利擁護事業のサービスについて正しいものはどれか。２つ選べ。"
            Sentakusi(0) = "<!- 1 Off -->通帳や印鑑等を預かることはできるが、預金の引き出しや公共料金の支払いをすることはできない。"
            Sentakusi(1) = "<!- 2 On -->要介護認定に関する申請手続きの援助を行うことができる。"
            Sentakusi(2) = "<!- 3 Off -->利用者が亡くなった際には、不動産処理や遺産分割を行うことができる。"
            Sentakusi(3) = "<!- 4 Off -->介護保険サービスの利用者の代理者として、事業者と契約締結を行うことができる。"
            Sentakusi(4) = "<!- 5 On -->地域福祉権利擁護事業を利用していた者が施設に入所した場合でも、継続してサービスを利用することができる。"
            GoTo Lbl_Kaitou
        End If

        ' The last block has no jump and reaches Lbl_Kaitou by falling through. Code placed between
        ' its End If and the label would run only for 107060 and for unmatched numbers, never for
        ' the blocks that jump.
        If mm = 107060 Then
            wmon = ""
            wmon = wmon + "福祉サービス分野"
            c_2007_kaigo_sien = wmon
            If com = 2 Then GoTo Lbl_end
            ' Choices 1, 2 and 5 are On. Falling through to Lbl_Kaitou therefore gives "125", the
            ' same path the jumping blocks reach.
            Mondai = "<! 0 ->障害者自立支援法について正しいものはどれか。３つ選べ。"
            Sentakusi(0) = "<!- 1 On -->介護給付の決定に当たっては、市町村が障害者の面接調査によるアセスメントを行い、その調査に基づいて障害程度区分の一次判定を行う。"
            Sentakusi(1) = "<!- 2 On -->一次判定の後、障害保健福祉に精通した有識者などで構成される審査会での審査を経て、市町村が障害程度の区分を認定する。"
            Sentakusi(2) = "<!- 3 Off -->市町村以外の者は、障害者程度の認定調査を実施することができない。"
            Sentakusi(3) = "<!- 4 Off -->障害程度区分は、介護保険の要支援１・２、要介護１から５の計７段階と同様に、区分１から区分７までの７つの段階がある。"
            Sentakusi(4) = "<!- 5 On -->障害者一人ひとりの状況を踏まえ、さまざまな種類のサービスが、適切に組み合わされ、計画的に利用されるような仕組みが制度化されている。"
        End If

' This label is also reached when mm matched no block and com is not 2. In that case Mondai is
' empty and the Sentakusi entries are still Nothing, so the key comes out empty. The HTML then
' shows an empty stem and five empty list items.
Lbl_Kaitou:
        '  '解答選択肢データ作成
        Kotae = ""
        ' InStr returns 0 both when "On" is absent and when the entry is Nothing, so an unfilled
        ' choice counts as incorrect. The search covers the whole entry, not only the marker, so
        ' choice text must not contain the letters "On". "Off" never matches. Whether case matters
        ' follows the file's Option Compare setting, which is Binary unless set otherwise.
        If InStr(Sentakusi(0), "On") > 0 Then
            ' Digits are appended in choice order, so the key is always ascending with no
            ' separators. For example, On, On, Off, Off, On gives "125". Its length is the number
            ' of On markers; nothing here compares it with the count the stem asks for.
            Kotae = Kotae + "1"
        End If
        ' Each test is a separate If rather than ElseIf, so one pass can add any number of digits
        ' from zero to five.
        If InStr(Sentakusi(1), "On") > 0 Then
            Kotae = Kotae + "2"
        End If
        ' Choice 3 adds the digit 3. For an On, Off, On, Off, Off pattern the key so far would be
        ' "13".
        If InStr(Sentakusi(2), "On") > 0 Then
            Kotae = Kotae + "3"
        End If
        ' Choice 4 is tested after choice 3, so its digit always comes after a 3 when both are On.
        If InStr(Sentakusi(3), "On") > 0 Then
            Kotae = Kotae + "4"
        End If
        ' Choice 5 is tested last, so when it is On its digit always ends the key.
        If InStr(Sentakusi(4), "On") > 0 Then
            Kotae = Kotae + "5"
        End If
        ' Siken_Kotae is stored before the com 3 exit, so it is refreshed for every com except 2.
        ' The return value set here survives only when com is 3; for other values the HTML
        ' replaces it.
        c_2007_kaigo_sien = Kotae
        ' Siken_Kotae receives the same digits just assigned as the return value. For an mm
        ' without a block it becomes the empty string.
        Siken_Kotae = Kotae

        ' An answer key request ends here, so Siken_naiyo stays unchanged for com 3.
        If com = 3 Then GoTo Lbl_end

        '  '解説データ作成
        wmon = ""
        ' The page is built by plain concatenation. The stem and choices are inserted verbatim, so
        ' their text is itself HTML: the markers and any tags or entities inside them reach the
        ' page as written.
        wmon = wmon + "<html><head><title></title></head><body>" + vbCrLf
        ' The font and bold tags open here and close at the end in reverse order. As a result, the
        ' stem and every choice render bold at size 4 in the named font.
        wmon = wmon + "<font face=""ＭＳ ゴシック"" size=4><B><p class=MsoNormal>" + vbCrLf
        ' The style element is placed inside the body rather than the head. Its rule sets the body
        ' line height to 150 percent, which spaces out the long Japanese lines.
        wmon = wmon + "<style type=""text/css""> <!-- body {line-height : 150% ; } --> </style>" + vbCrLf
        ' The leading full-width space indents the stem. A browser reads "<! 0 ->" and the "<!- n
        ' ... -->" choice markers as comments ending at the next >, so the markers do not appear
        ' on screen.
        wmon = wmon + "　" + Mondai + vbCrLf
        ' A line break separates the stem from the numbered list that follows.
        wmon = wmon + "<BR>" + vbCrLf
        ' The ordered list numbers the choices 1 to 5 in Sentakusi order, which are the same numbers
        ' the answer key digits use. Reordering these lines without reordering the key checks above
        ' would break the match between key and display.
        wmon = wmon + "<ol>" + vbCrLf
        ' The list items are left unclosed, which HTML allows. Each item starts with a full-width
        ' space, then the choice's hidden marker and its text.
        wmon = wmon + "<li>　" + Sentakusi(0) + vbCrLf
        ' Choice 2 goes in the second list slot, so the browser numbers it 2, the same digit it
        ' adds to the key.
        wmon = wmon + "<li>　" + Sentakusi(1) + vbCrLf
        wmon = wmon + "<li>　" + Sentakusi(2) + vbCrLf
        wmon = wmon + "<li>　" + Sentakusi(3) + vbCrLf
        ' Exactly five items are written to match the five array slots. A sixth choice would need
        ' a new array slot, a new key check and a new line here.
        wmon = wmon + "<li>　" + Sentakusi(4) + vbCrLf
        ' Closing the list ends the automatic numbering before the trailing break.
        wmon = wmon + "</ol>" + vbCrLf
        ' A trailing break followed by a full-width space leaves blank room below the last choice.
        wmon = wmon + "<BR>　" + vbCrLf
        ' The tags close in the reverse of their opening order: p, B, font, then body and html.
        wmon = wmon + "</p></B></font></body></html>" + vbCrLf
        ' For any com other than 2 and 3, the caller gets this HTML and Siken_naiyo holds the same
        ' text.
        c_2007_kaigo_sien = wmon
        ' Siken_naiyo and the return value hold the identical string, which ends with vbCrLf after
        ' the closing html tag.
        Siken_naiyo = wmon


' This is the single exit that both jumps land on, so the last value assigned to the function name
' is what the caller receives.
Lbl_end:
    End Function

End Module
