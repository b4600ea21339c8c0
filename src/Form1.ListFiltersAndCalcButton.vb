' Turns the idol list and potential list filter controls into row-filter expressions and applies
' them to two binding sources. Each filter handler rebuilds the expression from scratch on every
' change, reading every control it handles. It then joins the chosen conditions with AND and
' assigns the result to its BindingSource's Filter. Free text typed into either search box is
' passed through EscapeLikeFilterValue before it is placed inside a LIKE pattern. The last two
' handlers switch which set of appeal and score labels is visible, and pass the integer stored in
' SetAblLvButton's Tag to CalcScore.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' One handler serves six controls. Every event re-reads the current text of all six, so the
    ''' result depends only on the current selections, not on which control changed or in what
    ''' order. Any text that matches no option in a section adds no clause for that section.
    ''' </summary>
    Private Sub RaritySelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RaritySelect.SelectedIndexChanged, TypeSelect.SelectedIndexChanged, CenterSelect.SelectedIndexChanged, AbilitySelect.SelectedIndexChanged, OtherSelect.SelectedIndexChanged, SearchSelect.TextChanged


        ' Stays empty until a section adds a clause. If no section matches, an empty string is
        ' assigned as the filter.
        Dim SearchString As String = ""
        Dim RarityTarget As String = RaritySelect.Text
        Dim TypeTarget As String = TypeSelect.Text
        Dim CenterTarget As String = CenterSelect.Text
        Dim AbilityTarget As String = AbilitySelect.Text
        Dim OtherTarget As String = OtherSelect.Text
        ' This one text field is used both as a kana-row picker and as a free-text search box,
        ' depending on whether its text equals one of the row names below.
        Dim InitialTarget As String = SearchSelect.Text

        '絞込をレアリティ
        If RarityTarget = "SSRのみ" Then
            ' Rarity matches are exact string comparisons against the selector text. The "以上"
            ' options list every higher rarity explicitly, rather than comparing an order.
            SearchString = "Rarity = 'SSR'"
        ElseIf RarityTarget = "SR以上" Then
            ' Multi-value groups are wrapped in parentheses so that a later " AND " applies to the
            ' whole group. Without them, AND would bind tighter than OR, and "Rarity = 'SSR' OR
            ' Rarity = 'SR' AND IdolType = 'クール'" would keep every SSR whatever its type.
            SearchString = "(Rarity = 'SSR' OR Rarity = 'SR')"
        ElseIf RarityTarget = "SRのみ" Then
            SearchString = "Rarity = 'SR'"
        ElseIf RarityTarget = "R以上" Then
            SearchString = "(Rarity = 'SSR' OR Rarity = 'SR' OR Rarity = 'R')"
        ElseIf RarityTarget = "Rのみ" Then
            SearchString = "Rarity = 'R'"
        ElseIf RarityTarget = "Nのみ" Then
            SearchString = "Rarity = 'N'"
        End If

        '絞込を属性
        If TypeTarget = "キュート" Then
            ' The joiner is only added when a clause already exists, so the expression never
            ' begins with AND. For example, SRのみ plus クール gives "Rarity = 'SR' AND IdolType =
            ' 'クール'", while クール alone gives just "IdolType = 'クール'".
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "IdolType = 'キュート'"
        ElseIf TypeTarget = "クール" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "IdolType = 'クール'"
        ElseIf TypeTarget = "パッション" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "IdolType = 'パッション'"
        End If

        '絞込をセンター
        If CenterTarget = "アピール系全て" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' The broad appeal choice accepts any of the four appeal-type SklTgt values. 特技発動率 and
            ' ライフ are only reachable through their own options.
            SearchString = SearchString & "(SklTgt = '全アピール' OR SklTgt = 'ボーカル' OR SklTgt = 'ダンス' OR SklTgt = 'ビジュアル')"
        ElseIf CenterTarget = "全アピール" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "SklTgt = '全アピール'"
        ElseIf CenterTarget = "ボーカル" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "SklTgt = 'ボーカル'"
        ElseIf CenterTarget = "ダンス" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "SklTgt = 'ダンス'"
        ElseIf CenterTarget = "ビジュアル" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "SklTgt = 'ビジュアル'"
        ElseIf CenterTarget = "特技発動率" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "SklTgt = '特技発動率'"
        ElseIf CenterTarget = "ライフ" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "SklTgt = 'ライフ'"
        End If

        '絞込をアビリティ
        If AbilityTarget = "スコアアップ" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' Broad ability choices also accept other AblTgt values. For example, a row with
            ' AblTgt = 'キュートフォーカス' passes the スコアアップ, コンボボーナス and フォーカス choices alike, so the
            ' choices overlap rather than partition the rows.
            SearchString = SearchString & "(AblTgt = 'スコアアップ' OR AblTgt = 'オーバーロード' OR AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR AblTgt = 'コンセントレーション')"
        ElseIf AbilityTarget = "コンボボーナス" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(AblTgt = 'コンボボーナス' OR AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR AblTgt = 'オールラウンド')"
        ElseIf AbilityTarget = "オーバーロード" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "AblTgt = 'オーバーロード'"
        ElseIf AbilityTarget = "判定強化" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "AblTgt = '判定強化'"
        ElseIf AbilityTarget = "コンボ継続" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' コンボ継続 also lets オーバーロード rows through. オーバーロード therefore appears under three choices:
            ' スコアアップ, オーバーロード and this one.
            SearchString = SearchString & "(AblTgt = 'コンボ継続' OR AblTgt = 'オーバーロード')"
        ElseIf AbilityTarget = "ライフ回復" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド')"
        ElseIf AbilityTarget = "ダメージガード" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "AblTgt = 'ダメージガード'"
        ElseIf AbilityTarget = "フォーカス" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス')"
        ElseIf AbilityTarget = "オールラウンド" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "AblTgt = 'オールラウンド'"
        ElseIf AbilityTarget = "スキルブースト" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "AblTgt = 'スキルブースト'"
        ElseIf AbilityTarget = "コンセントレーション" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "AblTgt = 'コンセントレーション'"
        End If

        'その他の特殊系
        If OtherTarget = "所属" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' 所属 and 未所属 split rows on IdolNum at zero: 1 and above on one side, 0 and negatives
            ' on the other.
            SearchString = SearchString & "IdolNum > 0"
        ElseIf OtherTarget = "未所属" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "IdolNum <= 0"
        ElseIf OtherTarget = "手動追加" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' Prefix match with the * wildcard. Any SearchName starting with "User" passes, such
            ' as "User12".
            SearchString = SearchString & "SearchName LIKE 'User*'"
        End If

        '頭文字絞込
        If InitialTarget = "全て" Then

        ElseIf InitialTarget = "あ行" Then
            ' Each kana-row choice tests only the first character of Backup3 against the row's
            ' kana. The か, さ and た rows also include their voiced forms, giving 10 prefixes each.
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(Backup3 LIKE 'あ*' OR Backup3 LIKE 'い*' OR Backup3 LIKE 'う*' OR Backup3 LIKE 'え*' OR Backup3 LIKE 'お*')"
        ElseIf InitialTarget = "か行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(Backup3 LIKE 'か*' OR Backup3 LIKE 'き*' OR Backup3 LIKE 'く*' OR Backup3 LIKE 'け*' OR Backup3 LIKE 'こ*' OR Backup3 LIKE 'が*' OR Backup3 LIKE 'ぎ*' OR Backup3 LIKE 'ぐ*' OR Backup3 LIKE 'げ*' OR Backup3 LIKE 'ご*')"
        ElseIf InitialTarget = "さ行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(Backup3 LIKE 'さ*' OR Backup3 LIKE 'し*' OR Backup3 LIKE 'す*' OR Backup3 LIKE 'せ*' OR Backup3 LIKE 'そ*' OR Backup3 LIKE 'ざ*' OR Backup3 LIKE 'じ*' OR Backup3 LIKE 'ず*' OR Backup3 LIKE 'ぜ*' OR Backup3 LIKE 'ぞ*')"
        ElseIf InitialTarget = "た行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(Backup3 LIKE 'た*' OR Backup3 LIKE 'ち*' OR Backup3 LIKE 'つ*' OR Backup3 LIKE 'て*' OR Backup3 LIKE 'と*' OR Backup3 LIKE 'だ*' OR Backup3 LIKE 'ぢ*' OR Backup3 LIKE 'づ*' OR Backup3 LIKE 'で*' OR Backup3 LIKE 'ど*')"
        ElseIf InitialTarget = "な行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(Backup3 LIKE 'な*' OR Backup3 LIKE 'に*' OR Backup3 LIKE 'ぬ*' OR Backup3 LIKE 'ね*' OR Backup3 LIKE 'の*')"
        ElseIf InitialTarget = "は行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' The は row takes plain, voiced and half-voiced forms, so it checks 15 prefixes, for
            ' example ば and ぱ as well as は.
            SearchString = SearchString & "(Backup3 LIKE 'は*' OR Backup3 LIKE 'ひ*' OR Backup3 LIKE 'ふ*' OR Backup3 LIKE 'へ*' OR Backup3 LIKE 'ほ*' OR Backup3 LIKE 'ば*' OR Backup3 LIKE 'び*' OR Backup3 LIKE 'ぶ*' OR Backup3 LIKE 'べ*' OR Backup3 LIKE 'ぼ*' OR Backup3 LIKE 'ぱ*' OR Backup3 LIKE 'ぴ*' OR Backup3 LIKE 'ぷ*' OR Backup3 LIKE 'ぺ*' OR Backup3 LIKE 'ぽ*')"
        ElseIf InitialTarget = "ま行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(Backup3 LIKE 'ま*' OR Backup3 LIKE 'み*' OR Backup3 LIKE 'む*' OR Backup3 LIKE 'め*' OR Backup3 LIKE 'も*')"
        ElseIf InitialTarget = "や行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' The や row checks only three prefixes and the わ row checks わ, を and ん. A name
            ' starting with a character not listed in any row, such as katakana, is found by no
            ' kana-row choice.
            SearchString = SearchString & "(Backup3 LIKE 'や*' OR Backup3 LIKE 'ゆ*' OR Backup3 LIKE 'よ*')"
        ElseIf InitialTarget = "ら行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(Backup3 LIKE 'ら*' OR Backup3 LIKE 'り*' OR Backup3 LIKE 'る*' OR Backup3 LIKE 'れ*' OR Backup3 LIKE 'ろ*')"
        ElseIf InitialTarget = "わ行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(Backup3 LIKE 'わ*' OR Backup3 LIKE 'を*' OR Backup3 LIKE 'ん*')"
        Else
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' Any text that is neither 全て nor a row name becomes a substring search on IdolName or
            ' Backup3. The text is escaped for each use, so quotes and wildcard characters the
            ' user types match literally. An empty box also lands here and produces '**' on both
            ' columns.
            SearchString = SearchString & "(IdolName Like '*" & EscapeLikeFilterValue(SearchSelect.Text) & "*' OR Backup3 Like '*" & EscapeLikeFilterValue(SearchSelect.Text) & "*')"
        End If

        ' The new expression replaces the previous filter entirely, so nothing from earlier
        ' selections carries over.
        IdolListBindingSource.Filter = SearchString

    End Sub

    ''' <summary>
    ''' Same rebuild-on-every-change pattern as the idol list handler, for the potential list. It
    ''' uses three controls and filters IdolPotentialBindingSource independently of the idol list
    ''' filter.
    ''' </summary>
    Private Sub PtTypeSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PtTypeSelect.SelectedIndexChanged, PtAllocateSelect.SelectedIndexChanged, PtViewSelect.TextChanged

        Dim SearchString As String = ""
        Dim TypeTarget As String = PtTypeSelect.Text
        Dim AllocateTarget As String = PtAllocateSelect.Text
        Dim InitialTarget As String = PtViewSelect.Text

        '絞込を属性
        If TypeTarget = "キュート" Then
            ' Type matching uses the PtIdolType column of the potential list, with the same three
            ' exact values as the idol list.
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtIdolType = 'キュート'"
        ElseIf TypeTarget = "クール" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtIdolType = 'クール'"
        ElseIf TypeTarget = "パッション" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtIdolType = 'パッション'"
        End If

        '絞込を配分
        If AllocateTarget = "合計1以上" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' The "1以上" choices keep rows whose named Pt column is at least 1. The "10" choices
            ' below require exactly 10, so Vo1以上 is a superset of Vo10.
            SearchString = SearchString & "PtTotal >= 1"
        ElseIf AllocateTarget = "Vo1以上" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtVocal >= 1"
        ElseIf AllocateTarget = "Da1以上" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtDance >= 1"
        ElseIf AllocateTarget = "Vi1以上" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtVisual >= 1"
        ElseIf AllocateTarget = "Life1以上" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtLife >= 1"
        ElseIf AllocateTarget = "Vo10" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' An exact equality, so only a PtVocal value of precisely 10 passes.
            SearchString = SearchString & "PtVocal = 10"
        ElseIf AllocateTarget = "Da10" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtDance = 10"
        ElseIf AllocateTarget = "Vi10" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtVisual = 10"
        ElseIf AllocateTarget = "Life10" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "PtLife = 10"
        End If

        '頭文字絞込
        If InitialTarget = "全て" Then

        ElseIf InitialTarget = "あ行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' Kana-row matching mirrors the idol list but tests the first character of PtIdolKana.
            SearchString = SearchString & "(PtIdolKana LIKE 'あ*' OR PtIdolKana LIKE 'い*' OR PtIdolKana LIKE 'う*' OR PtIdolKana LIKE 'え*' OR PtIdolKana LIKE 'お*')"
        ElseIf InitialTarget = "か行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(PtIdolKana LIKE 'か*' OR PtIdolKana LIKE 'き*' OR PtIdolKana LIKE 'く*' OR PtIdolKana LIKE 'け*' OR PtIdolKana LIKE 'こ*' OR PtIdolKana LIKE 'が*' OR PtIdolKana LIKE 'ぎ*' OR PtIdolKana LIKE 'ぐ*' OR PtIdolKana LIKE 'げ*' OR PtIdolKana LIKE 'ご*')"
        ElseIf InitialTarget = "さ行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(PtIdolKana LIKE 'さ*' OR PtIdolKana LIKE 'し*' OR PtIdolKana LIKE 'す*' OR PtIdolKana LIKE 'せ*' OR PtIdolKana LIKE 'そ*' OR PtIdolKana LIKE 'ざ*' OR PtIdolKana LIKE 'じ*' OR PtIdolKana LIKE 'ず*' OR PtIdolKana LIKE 'ぜ*' OR PtIdolKana LIKE 'ぞ*')"
        ElseIf InitialTarget = "た行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(PtIdolKana LIKE 'た*' OR PtIdolKana LIKE 'ち*' OR PtIdolKana LIKE 'つ*' OR PtIdolKana LIKE 'て*' OR PtIdolKana LIKE 'と*' OR PtIdolKana LIKE 'だ*' OR PtIdolKana LIKE 'ぢ*' OR PtIdolKana LIKE 'づ*' OR PtIdolKana LIKE 'で*' OR PtIdolKana LIKE 'ど*')"
        ElseIf InitialTarget = "な行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(PtIdolKana LIKE 'な*' OR PtIdolKana LIKE 'に*' OR PtIdolKana LIKE 'ぬ*' OR PtIdolKana LIKE 'ね*' OR PtIdolKana LIKE 'の*')"
        ElseIf InitialTarget = "は行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' As in the idol list, the は row covers 15 prefixes, including the voiced and
            ' half-voiced forms.
            SearchString = SearchString & "(PtIdolKana LIKE 'は*' OR PtIdolKana LIKE 'ひ*' OR PtIdolKana LIKE 'ふ*' OR PtIdolKana LIKE 'へ*' OR PtIdolKana LIKE 'ほ*' OR PtIdolKana LIKE 'ば*' OR PtIdolKana LIKE 'び*' OR PtIdolKana LIKE 'ぶ*' OR PtIdolKana LIKE 'べ*' OR PtIdolKana LIKE 'ぼ*' OR PtIdolKana LIKE 'ぱ*' OR PtIdolKana LIKE 'ぴ*' OR PtIdolKana LIKE 'ぷ*' OR PtIdolKana LIKE 'ぺ*' OR PtIdolKana LIKE 'ぽ*')"
        ElseIf InitialTarget = "ま行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(PtIdolKana LIKE 'ま*' OR PtIdolKana LIKE 'み*' OR PtIdolKana LIKE 'む*' OR PtIdolKana LIKE 'め*' OR PtIdolKana LIKE 'も*')"
        ElseIf InitialTarget = "や行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(PtIdolKana LIKE 'や*' OR PtIdolKana LIKE 'ゆ*' OR PtIdolKana LIKE 'よ*')"
        ElseIf InitialTarget = "ら行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(PtIdolKana LIKE 'ら*' OR PtIdolKana LIKE 'り*' OR PtIdolKana LIKE 'る*' OR PtIdolKana LIKE 'れ*' OR PtIdolKana LIKE 'ろ*')"
        ElseIf InitialTarget = "わ行" Then
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            SearchString = SearchString & "(PtIdolKana LIKE 'わ*' OR PtIdolKana LIKE 'を*' OR PtIdolKana LIKE 'ん*')"
        Else
            If Not SearchString = "" Then SearchString = SearchString & " AND "
            ' Free-text fallback searches PtIdolName and PtIdolKana as substrings, escaping the
            ' box text for each occurrence.
            SearchString = SearchString & "(PtIdolName Like '*" & EscapeLikeFilterValue(PtViewSelect.Text) & "*' OR PtIdolKana Like '*" & EscapeLikeFilterValue(PtViewSelect.Text) & "*')"
        End If

        ' Only the potential list's binding source is changed here. The idol list filter is left
        ' as it was.
        IdolPotentialBindingSource.Filter = SearchString

    End Sub

    ''' <summary>
    ''' Makes user text usable inside a single-quoted LIKE pattern, character by character. The
    ''' wildcard and bracket characters *, %, [ and ] are each wrapped in brackets so they match
    ''' themselves. A single quote is doubled so it does not end the string literal. For example,
    ''' a*b'c becomes a[*]b''c, and an empty input returns an empty string.
    ''' </summary>
    Private Function EscapeLikeFilterValue(ByVal value As String) As String
        Dim Result As String = ""
        For Each c As Char In value
            ' Wrapping in brackets turns a pattern-special character into a one-character set. "["
            ' becomes "[[]" and "]" becomes "[]]".
            If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                Result = Result & "[" & c & "]"
            ElseIf c = "'"c Then
                ' Doubling the quote keeps it inside the literal. Without this, a name such as
                ' O'Brien would close the pattern early and break the filter expression.
                Result = Result & "''"
            Else
                ' All other characters, including kana, are copied unchanged.
                Result = Result & c
            End If
        Next
        Return Result
    End Function

    ''' <summary>
    ''' Flips between two label layouts. One shows the main, guest and support appeal labels plus
    ''' the full-combo score; the other shows the vocal, dance and visual appeals plus the base
    ''' score. Each branch sets every label, so the two groups always end up opposite each other.
    ''' </summary>
    Private Sub AppealChangeButton_Click(sender As Object, e As EventArgs) Handles AppealChangeButton.Click
        ' The current layout is read from the visibility of AppealMainCaptionLabel alone. If that
        ' label's visibility were changed elsewhere, the next click would pick the layout from it.
        If AppealMainCaptionLabel.Visible Then
            AppealMainCaptionLabel.Visible = False
            AppealGuestCaptionLabel.Visible = False
            AppealSupportCaptionLabel.Visible = False
            AppealVocalCaptionLabel.Visible = True
            AppealDanceCaptionLabel.Visible = True
            AppealVisualCaptionLabel.Visible = True
            AppealMainLabel.Visible = False
            AppealGuestLabel.Visible = False
            AppealSupportLabel.Visible = False
            AppealVocalLabel.Visible = True
            AppealDanceLabel.Visible = True
            AppealVisualLabel.Visible = True
            BaseScoreLabel.Visible = True
            BaseScoreCaptionLabel.Visible = True
            ScoreFullComboCaptionLabel.Visible = False
            ScoreFullComboLabel.Visible = False
        Else
            ' Restores the main, guest and support layout and hides the per-appeal and base score
            ' labels. This is the exact inverse of the branch above.
            AppealMainCaptionLabel.Visible = True
            AppealGuestCaptionLabel.Visible = True
            AppealSupportCaptionLabel.Visible = True
            AppealVocalCaptionLabel.Visible = False
            AppealDanceCaptionLabel.Visible = False
            AppealVisualCaptionLabel.Visible = False
            AppealMainLabel.Visible = True
            AppealGuestLabel.Visible = True
            AppealSupportLabel.Visible = True
            AppealVocalLabel.Visible = False
            AppealDanceLabel.Visible = False
            AppealVisualLabel.Visible = False
            ScoreFullComboCaptionLabel.Visible = True
            ScoreFullComboLabel.Visible = True
            BaseScoreLabel.Visible = False
            BaseScoreCaptionLabel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The calculation target comes from SetAblLvButton's Tag rather than from this button.
    ''' Whatever set that Tag last decides which ID is calculated.
    ''' </summary>
    Private Sub CalcButton_Click(sender As Object, e As EventArgs) Handles CalcButton.Click
        ' CInt converts the Tag. A Tag of Nothing converts to 0, and a non-numeric string raises
        ' an InvalidCastException before CalcScore is reached.
        Dim CalcID As Integer = CInt(SetAblLvButton.Tag)
        CalcScore(CalcID)
    End Sub
End Class
