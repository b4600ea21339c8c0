''' <summary>
''' The profile browser (Form1.Profile*.vb): a profile chosen in ProfNameBox, the introductions, the
''' caption search and the birthday tabs.
''' </summary>
Public Class ProfileTests

    ''' <summary>Brings the tab pages that hold the control to the front, as a user would.</summary>
    Private Shared Sub ShowTab(c As Control)
        ' Climbs from the control to the form. At each TabPage on the way, it selects that page in
        ' its parent TabControl, so every enclosing tab, however deeply nested, is brought to the
        ' front. The loop ends at the top-level control, which has no parent.
        Do While c.Parent IsNot Nothing
            ' A TabPage's Parent is the TabControl that owns it, so this cast selects the page in
            ' the right control.
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
    End Sub

    ''' <summary>A mouse click on a label (Label has no PerformClick).</summary>
    Private Shared Sub ClickLabel(l As Label)
        ' Control.OnClick is protected, so it is looked up with NonPublic and Instance flags and
        ' invoked with empty EventArgs. The label's Click handlers then run as they would for a
        ' real click.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Item texts in display order. Callers sort the result when the order is not part of what they
    ''' check.
    ''' </summary>
    Private Shared Function Names(lv As ListView) As String()
        Return lv.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub ChoosingAProfileShowsItAndItsIntroductions()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ShowTab(f.ProfNameBox)
                             ' Assigning Text alone drives the profile update, with no key press
                             ' or list selection needed.
                             f.ProfNameBox.Text = "夏目ひまり"
                             ' The two arrays are compared position by position, so the expected
                             ' values must stay in the same order as the labels. The hip value is
                             ' read from ProfHipCaptionLabel.
                             Assert.Equal({"なつめひまり", "16歳", "パッション", "158cm", "44kg", "O", "右", "81", "57", "83", "8月8日", "獅子座", "高知", "ランニング"},
                                          {f.ProfKanaLabel.Text, f.ProfAgeLabel.Text, f.ProfTypeLabel.Text, f.ProfHeightLabel.Text, f.ProfWeightLabel.Text,
                                           f.ProfBloodTypeLabel.Text, f.ProfDominantHandLabel.Text, f.ProfBustLabel.Text, f.ProfWaistLabel.Text,
                                           f.ProfHipCaptionLabel.Text, f.ProfBirthdayLabel.Text, f.ProfSunSignLabel.Text, f.ProfBirthplaceLabel.Text, f.ProfHobbyLabel.Text})
                             Assert.Equal(Color.FloralWhite, f.Panel13.BackColor)
                             ' Her cards, the owned one (IdolNum 1) checked.
                             Assert.Equal({"SSR[向日葵マーチ]夏目ひまり", "R[はじまりの一歩]夏目ひまり"}, f.CheckedListBox7.Items.Cast(Of String).ToArray())
                             ' Only index 0 is checked: the first card is the owned one and the
                             ' second is not.
                             Assert.Equal({0}, f.CheckedListBox7.CheckedIndices.Cast(Of Integer).ToArray())
                             ' ProfileListView mirrors the same two cards with the same check
                             ' states.
                             Assert.Equal({"SSR[向日葵マーチ]夏目ひまり", "R[はじまりの一歩]夏目ひまり"}, Names(f.ProfileListView))
                             Assert.Equal({True, False}, f.ProfileListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Checked).ToArray())

                             ' The introductions follow: whom she introduces, and who introduces her with that idol's theme.
                             ShowTab(f.Button8)
                             ' When the introduction tab is shown, ComboBox1 already follows the
                             ' profile chosen on the profile tab.
                             Assert.Equal("夏目ひまり", f.ComboBox1.Text)
                             Assert.Equal("朝のランニング", f.Label94.Text)
                             ' Three introduced idols fill Button8 to Button10, so Button10 is
                             ' shown and Button11 stays hidden.
                             Assert.Equal({"赤城かえで", "橘ことね", "氷室れいな"}, {f.Button8.Text, f.Button9.Text, f.Button10.Text})
                             Assert.True(f.Button10.Visible)
                             Assert.False(f.Button11.Visible)
                             Assert.Equal(Color.AliceBlue, f.Button10.BackColor)
                             ' Each introducer button is paired with a theme label. With two
                             ' introducers, the third pair (Button16 and Label97) is hidden.
                             Assert.Equal({"朝比奈こはる", "お菓子パーティー", "氷室れいな", "夜の演奏会"}, {f.Button15.Text, f.Label95.Text, f.Button17.Text, f.Label96.Text})
                             Assert.False(f.Button16.Visible OrElse f.Label97.Visible)

                             ' A button jumps to that idol; her empty third slot hides the button that showed れいな.
                             f.Button15.PerformClick()
                             ' Clicking an introducer moves both ComboBox1 and ProfNameBox to that
                             ' idol, and Label94 to her theme.
                             Assert.Equal({"朝比奈こはる", "朝比奈こはる", "お菓子パーティー"}, {f.ComboBox1.Text, f.ProfNameBox.Text, f.Label94.Text})
                             ' This idol has only two introductions, so the third button gets
                             ' empty text and is hidden.
                             Assert.Equal({"桜庭ももか", "夏目ひまり", ""}, {f.Button8.Text, f.Button9.Text, f.Button10.Text})
                             Assert.False(f.Button10.Visible)
                             ' An idol with no introductions changes the profile and leaves the introductions.
                             f.Button8.PerformClick()
                             Assert.Equal({"桜庭ももか", "いちご狩り"}, {f.ProfNameBox.Text, f.Label94.Text})
                             ' Setting ComboBox1 directly also changes the profile. For this idol,
                             ' Label94 keeps the theme shown before, as the next lines check.
                             f.ComboBox1.Text = "赤城かえで"
                             Assert.Equal({"赤城かえで", "19歳"}, {f.ProfNameBox.Text, f.ProfAgeLabel.Text})
                             Assert.Equal("いちご狩り", f.Label94.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ACaptionListsTheIdolsSharingHerValue()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ShowTab(f.ProfNameBox)
                             f.ProfNameBox.Text = "夏目ひまり"
                             ' Clicking a caption lists the idols that share her value for it. The
                             ' names are sorted because the list order is not checked.
                             ClickLabel(f.ProfBloodTypeCaptionLabel)
                             Assert.Equal({"夏目ひまり", "桜庭ももか", "青山しおり"}, Names(f.ProfileListView).OrderBy(Function(s) s).ToArray())
                             Assert.Equal("血液型→O(3名)", f.ProfileListView.Columns(0).Text)
                             ' The clicked caption turns red. Checkboxes are turned off because
                             ' the list now holds idols rather than her cards.
                             Assert.Equal(Color.Red, f.ProfBloodTypeCaptionLabel.ForeColor)
                             Assert.False(f.ProfileListView.CheckBoxes)
                             ' The hip value sits in ProfHipCaptionLabel; the caption is Label114.
                             ClickLabel(f.Label114)
                             ' The hip value comes from ProfHipCaptionLabel, but the click goes to
                             ' Label114, the caption beside it.
                             Assert.Equal({"夏目ひまり", "白石なな"}, Names(f.ProfileListView).OrderBy(Function(s) s).ToArray())
                             Assert.Equal("ヒップ→83(2名)", f.ProfileListView.Columns(0).Text)
                             ' Clicking another caption turns the previously clicked one back to
                             ' blue.
                             Assert.Equal(Color.Blue, f.ProfBloodTypeCaptionLabel.ForeColor)
                             ' The age is searched as a number and shown with its unit.
                             ClickLabel(f.ProfAgeCaptionLabel)
                             Assert.Equal({"夏目ひまり", "朝比奈こはる"}, Names(f.ProfileListView).OrderBy(Function(s) s).ToArray())
                             ' The age text 16歳 is searched as the number 16, and the unit is
                             ' added back in the column header.
                             Assert.Equal("年齢→16歳(2名)", f.ProfileListView.Columns(0).Text)
                             ClickLabel(f.ProfBirthdayCaptionLabel)
                             ' The birthday search matches on the month only, and each name
                             ' carries its day in parentheses. Here she is the only idol born in
                             ' month 8.
                             Assert.Equal({"夏目ひまり(8日)"}, Names(f.ProfileListView))
                             Assert.Equal("誕生日→8月(1名)", f.ProfileListView.Columns(0).Text)
                             ' The red caption again lists her own cards, owned ones checked.
                             ClickLabel(f.ProfBirthdayCaptionLabel)
                             Assert.Equal(Color.Blue, f.ProfBirthdayCaptionLabel.ForeColor)
                             Assert.True(f.ProfileListView.CheckBoxes)
                             Assert.Equal({"SSR[向日葵マーチ]夏目ひまり", "R[はじまりの一歩]夏目ひまり"}, Names(f.ProfileListView))
                             Assert.Equal({True, False}, f.ProfileListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Checked).ToArray())
                             ' Choosing a listed idol shows her profile.
                             ClickLabel(f.Label114)
                             ' The item is focused and selected, then messages are pumped so the
                             ' selection handlers run before the assertions.
                             Dim nana = f.ProfileListView.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "白石なな")
                             nana.Focused = True
                             nana.Selected = True
                             Application.DoEvents()
                             Assert.Equal({"白石なな", "しらいしなな"}, {f.ProfNameBox.Text, f.ProfKanaLabel.Text})
                             ' The form stays visible after the jump to the chosen idol.
                             Assert.True(f.Visible)
                         End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Starts the form with the designer's birthday list dated relative to today: こはる today,
    ''' ももか and なな in two days, the rest out of the 30-day reach; or without a birthday today.
    ''' </summary>
    Private Shared Sub StartWithBirthdays(h As FormHost, today As Boolean)
        ' All dates are rewritten before the form is shown and events are pumped, so the titles
        ' and tabs asserted later are built from these dates.
        FormHost.Run(Sub()
                         h.Form = New CGCalc.Form1()
                         ' Builds a month/day string for today plus d days from unpadded integers,
                         ' the form written into the list's second column.
                         Dim md = Function(d As Integer) Date.Today.AddDays(d).Month & "/" & Date.Today.AddDays(d).Day
                         ' Every item is first moved 40 days ahead, beyond the 30-day reach, so
                         ' only the three items set below can fall inside it.
                         For Each item As ListViewItem In h.Form.IdolListView.Items
                             item.SubItems(1).Text = md(40)
                         Next
                         ' Item 0 gets today's date, or is left 40 days out when there should be
                         ' no birthday today.
                         h.Form.IdolListView.Items(0).SubItems(1).Text = md(If(today, 0, 40))
                         h.Form.IdolListView.Items(1).SubItems(1).Text = md(2)
                         h.Form.IdolListView.Items(2).SubItems(1).Text = md(2)
                         h.Form.Show()
                         Application.DoEvents()
                     End Sub)
    End Sub

    <Fact>
    Public Sub BirthdayTabsNameTheIdolsAndShowThemInTurn()
        ' Built the same way as md in StartWithBirthdays, so it matches the date shown in the
        ' next-birthday tab title.
        Dim inTwoDays = Date.Today.AddDays(2).Month & "/" & Date.Today.AddDays(2).Day
        ' The host is created with show:=False because StartWithBirthdays creates and shows the
        ' form itself.
        Using h As New FormHost(show:=False)
            StartWithBirthdays(h, True)
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Assert.Equal("デレステ計算機 Happy Birthday! 朝比奈こはる", f.Text)
                             Assert.Equal("Happy Birthday! 朝比奈こはる", f.BitrhdayTabPage.Text)
                             ' The two idols sharing the next date are joined with " & " after
                             ' that date.
                             Assert.Equal("Next Birthday(" & inTwoDays & ") 桜庭ももか & 白石なな", f.NextBirthdayTabPage.Text)
                             ShowTab(f.ProfNameBox)
                             Dim shown As New List(Of String)
                             ' Each selection loads one idol into ProfNameBox and sends the
                             ' control back to tab 0. Three selections of tab 3 cycle through its
                             ' two idols and wrap around (one, the other, the first again). Tab 2
                             ' then shows today's idol.
                             For Each index In {3, 3, 3, 2}
                                 f.ProfileTabControl.SelectedIndex = index
                                 shown.Add(f.ProfNameBox.Text)
                                 Assert.Equal(0, f.ProfileTabControl.SelectedIndex)
                             Next
                             Assert.Equal({"桜庭ももか", "白石なな", "桜庭ももか", "朝比奈こはる"}, shown)
                             ' ComboBox1 follows the idol shown last.
                             Assert.Equal("朝比奈こはる", f.ComboBox1.Text)
                         End Sub)
        End Using
        ' Without a birthday today its tab goes, and the third tab is the next birthday.
        Using h As New FormHost(show:=False)
            StartWithBirthdays(h, False)
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' Without a birthday today, only three tabs remain and index 2 is the
                             ' next-birthday tab. Selecting it shows the first of its two idols.
                             Assert.Equal(3, f.ProfileTabControl.TabCount)
                             Assert.DoesNotContain(f.BitrhdayTabPage, f.ProfileTabControl.TabPages.Cast(Of TabPage))
                             ShowTab(f.ProfNameBox)
                             f.ProfileTabControl.SelectedIndex = 2
                             Assert.Equal("桜庭ももか", f.ProfNameBox.Text)
                         End Sub)
        End Using
    End Sub

End Class
