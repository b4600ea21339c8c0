' Checks the skill entries in CheckedListBox1 and CheckedListBox2 that match the idols passing the
' current filters. AblSel first clears every check in both lists, then walks
' IdolDBDataSet.IdolList and drops any row rejected by the filters in CheckBox5 and
' CheckedListBox3 to CheckedListBox6. Each remaining row adds an interval/rate/duration key to a
' growing array. The keys are then made unique and used as prefixes to find and check list items.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Sub AblSel()
        ' Starts with room for 1001 keys, indices 0 to 1000, and grows when more are needed.
        Dim AblList(1000) As String
        Dim cnt As Integer = 0

        ' Both lists are cleared first so that only keys from this run stay checked.
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
        For i = 0 To CheckedListBox2.Items.Count - 1
            CheckedListBox2.SetItemChecked(i, False)
        Next

        For Each row As IdolDBDataSet.IdolListRow In IdolDBDataSet.IdolList
            If CheckBox5.Checked Then
                ' With CheckBox5 checked, rows whose IdolNum is zero or less are skipped.
                If row.IdolNum <= 0 Then Continue For
            End If
            ' A type other than the three listed passes without a type check.
            Select Case row.IdolType
                Case "キュート"
                    If CheckedListBox6.GetItemChecked(0) = False Then Continue For
                Case "クール"
                    If CheckedListBox6.GetItemChecked(1) = False Then Continue For
                Case "パッション"
                    If CheckedListBox6.GetItemChecked(2) = False Then Continue For
            End Select

            Select Case row.Rarity
                ' N and R rows are always skipped; an unlisted rarity passes.
                Case "N", "R"
                    Continue For
                Case "SR"
                    If CheckedListBox4.GetItemChecked(1) = False Then Continue For
                Case "SSR"
                    If CheckedListBox4.GetItemChecked(0) = False Then Continue For
            End Select

            ' The null test comes before the read, because a typed row property throws on a DBNull
            ' column.
            If row.IsSklTypeNull Then Continue For
            If row.SklType & "" = "" Then Continue For
            Select Case row.SklTgt
                Case "全アピール"
                    If CheckedListBox5.GetItemChecked(0) = False Then Continue For
                Case "ボーカル"
                    If CheckedListBox5.GetItemChecked(1) = False Then Continue For
                Case "ダンス"
                    If CheckedListBox5.GetItemChecked(2) = False Then Continue For
                Case "ビジュアル"
                    If CheckedListBox5.GetItemChecked(3) = False Then Continue For
                ' Any target besides the four named ones, including unknown text, follows item 4.
                Case Else
                    If CheckedListBox5.GetItemChecked(4) = False Then Continue For
            End Select

            If row.IsAblTgtNull Then Continue For
            If row.AblTgt & "" = "" Then Continue For
            ' An ability not listed here passes with no checkbox test.
            Select Case row.AblTgt
                Case "スコアアップ"
                    If CheckedListBox3.GetItemChecked(0) = False Then Continue For
                Case "コンボボーナス"
                    If CheckedListBox3.GetItemChecked(1) = False Then Continue For
                Case "オーバーロード"
                    If CheckedListBox3.GetItemChecked(2) = False Then Continue For
                Case "オールラウンド"
                    If CheckedListBox3.GetItemChecked(3) = False Then Continue For
                Case "コンセントレーション"
                    If CheckedListBox3.GetItemChecked(4) = False Then Continue For
                Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                    If CheckedListBox3.GetItemChecked(5) = False Then Continue For
                Case "判定強化"
                    If CheckedListBox3.GetItemChecked(6) = False Then Continue For
                Case "コンボ継続"
                    If CheckedListBox3.GetItemChecked(7) = False Then Continue For
                Case "ライフ回復"
                    If CheckedListBox3.GetItemChecked(8) = False Then Continue For
                Case "ダメージガード"
                    If CheckedListBox3.GetItemChecked(9) = False Then Continue For
                Case "スキルブースト"
                    If CheckedListBox3.GetItemChecked(10) = False Then Continue For
            End Select

            ' The array doubles when full: at cnt 1001 it is resized to indices 0 to 2002.
            If cnt > UBound(AblList) Then ReDim Preserve AblList(cnt * 2)
            ' The key joins AblInt, AblRate without "確率", and AblDur without "の間" and "な間",
            ' separated by slashes.
            AblList(cnt) = row.AblInt & "/" & Replace(row.AblRate, "確率", "") & "/" & Replace(Replace(row.AblDur, "の間", ""), "な間", "")
            cnt += 1
        Next

        ' The set removes duplicate keys, so each prefix is searched only once.
        Dim sl As New HashSet(Of String)(AblList)
        ' The unused slots are Nothing; Mono's FindString throws on Nothing where .NET finds nothing.
        sl.Remove(Nothing)
        ' When no row matched, the count is 0 and the array is empty, so the loop does nothing.
        Dim slist(sl.Count - 1) As String
        sl.CopyTo(slist, 0)
        Dim CLBidx As Integer
        For Each st As String In slist
            ' FindString returns the first item that starts with the key, ignoring case, or -1 if
            ' none does, so at most one item per list is checked for each key.
            CLBidx = CheckedListBox1.FindString(st)
            If CLBidx >= 0 Then CheckedListBox1.SetItemChecked(CLBidx, True)
            CLBidx = CheckedListBox2.FindString(st)
            If CLBidx >= 0 Then CheckedListBox2.SetItemChecked(CLBidx, True)
        Next
    End Sub

End Class
