Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents IdolDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IdolDBDataSet As CGCalc.IdolDBDataSet
    Friend WithEvents IdolListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IdolListTableAdapter As CGCalc.IdolDBDataSetTableAdapters.IdolListTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MusicTypeBox As System.Windows.Forms.ComboBox
    Friend WithEvents MusicListTableAdapter As CGCalc.IdolDBDataSetTableAdapters.MusicListTableAdapter
    Friend WithEvents MusicTitleBox As System.Windows.Forms.ComboBox
    Friend WithEvents MusicDifficultBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmptyLabel1 As System.Windows.Forms.Label
    Friend WithEvents MusicGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AffectionLabel As System.Windows.Forms.Label
    Friend WithEvents ExperienceLabel As System.Windows.Forms.Label
    Friend WithEvents StaminaLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MusicGeneralTableAdapter As CGCalc.IdolDBDataSetTableAdapters.MusicGeneralTableAdapter
    Friend WithEvents MusicDifficultLabel As System.Windows.Forms.Label
    Friend WithEvents MusicTitleLabel As System.Windows.Forms.Label
    Friend WithEvents MusicTypeLabel As System.Windows.Forms.Label
    Friend WithEvents RoomGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RoomCuUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RoomPaUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RoomCoUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RoomCuLabel As System.Windows.Forms.Label
    Friend WithEvents RoomPaLabel As System.Windows.Forms.Label
    Friend WithEvents RoomCoLabel As System.Windows.Forms.Label
    Friend WithEvents CenterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CenterGuestCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CenterMainCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents MusicLvLabel As System.Windows.Forms.Label
    Friend WithEvents GuestTargetLabel As System.Windows.Forms.Label
    Friend WithEvents GuestTypeLabel As System.Windows.Forms.Label
    Friend WithEvents CenterTargetLabel As System.Windows.Forms.Label
    Friend WithEvents CenterTargetCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CenterTypeLabel As System.Windows.Forms.Label
    Friend WithEvents CenterTypeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents GuestEffectLabel As System.Windows.Forms.Label
    Friend WithEvents CenterEffectLabel As System.Windows.Forms.Label
    Friend WithEvents CenterEffectCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AppealBox As System.Windows.Forms.GroupBox
    Friend WithEvents DetailScoreBox As System.Windows.Forms.GroupBox
    Friend WithEvents AppealLifeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AppealLifeLabel As System.Windows.Forms.Label
    Friend WithEvents AppealTotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AppealSupportLabel As System.Windows.Forms.Label
    Friend WithEvents AppealGuestLabel As System.Windows.Forms.Label
    Friend WithEvents AppealMainCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AppealMainLabel As System.Windows.Forms.Label
    Friend WithEvents AppealSupportCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AppealGuestCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceCaptionLabel4 As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceCaptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents MaxScoreCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceCaptionLabel3 As System.Windows.Forms.Label
    Friend WithEvents AverageScoreCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents MusicCoefficientCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreModAbilityCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreFullComboLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreFullComboCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceLabel4 As System.Windows.Forms.Label
    Friend WithEvents MusicCoefficientLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceLabel2 As System.Windows.Forms.Label
    Friend WithEvents ScoreModAbilityLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceLabel3 As System.Windows.Forms.Label
    Friend WithEvents MaxScoreLabel As System.Windows.Forms.Label
    Friend WithEvents BaseScoreCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AverageScoreLabel As System.Windows.Forms.Label
    Friend WithEvents BaseScoreLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceCaptionLabel5 As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceLabel5 As System.Windows.Forms.Label
    Friend WithEvents CalcButton As System.Windows.Forms.Button
    Friend WithEvents SimpleScoreBox As System.Windows.Forms.GroupBox
    Friend WithEvents ScoreChanceCaptionLabel1 As System.Windows.Forms.Label
    Friend WithEvents ScoreChanceLabel1 As System.Windows.Forms.Label
    Friend WithEvents EventGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EventTypeLabel As System.Windows.Forms.Label
    Friend WithEvents EventGrooveLabel As System.Windows.Forms.Label
    Friend WithEvents EventEffectLabel As System.Windows.Forms.Label
    Friend WithEvents EventTargetLabel As System.Windows.Forms.Label
    Friend WithEvents EventTypeBox As System.Windows.Forms.ComboBox
    Friend WithEvents EventTargetBox As System.Windows.Forms.ComboBox
    Friend WithEvents EventEffectUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EventGrooveBox As System.Windows.Forms.ComboBox
    Friend WithEvents AppealTotalLabel As System.Windows.Forms.Label
    Friend WithEvents LablToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MusicListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MemberSetContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FifthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents AppealChangeButton As System.Windows.Forms.Button
    Friend WithEvents AppealVocalLabel As System.Windows.Forms.Label
    Friend WithEvents AppealDanceLabel As System.Windows.Forms.Label
    Friend WithEvents AppealVisualLabel As System.Windows.Forms.Label
    Friend WithEvents FavoriteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AppealVisualCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AppealDanceCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AppealVocalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CaptureButton As System.Windows.Forms.Button
    Friend WithEvents CopyButton As System.Windows.Forms.Button
    Friend WithEvents CoopModeBox As System.Windows.Forms.CheckBox
    Friend WithEvents NotesListBindingSource As BindingSource
    Friend WithEvents NotesListTableAdapter As IdolDBDataSetTableAdapters.NotesListTableAdapter
    Friend WithEvents TableAdapterManager As IdolDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SetAblLvButton As Button
    Friend WithEvents IdolListView As ListView
    Friend WithEvents BirthName As ColumnHeader
    Friend WithEvents Birthday As ColumnHeader
    Friend WithEvents NotesListView As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents TempNotesListView As ListView
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents IdolListTab As TabControl
    Friend WithEvents IdolListTabPage As TabPage
    Friend WithEvents IdolListHeadToolStrip As ToolStrip
    Friend WithEvents RaritySelectLabel As ToolStripLabel
    Friend WithEvents RaritySelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents PotentialTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TypeSelectLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TypeSelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents CenterSelectLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CenterSelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents AbilitySelectLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents AbilitySelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents OtherSelectLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OtherSelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents PotentialDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents PtTypeSelectCaptionLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PtTypeSelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents PotentialDBDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PotentialDBDataSet As CGCalc.PotentialDBDataSet
    Friend WithEvents IdolPotentialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTabPage As System.Windows.Forms.TabPage
    Friend WithEvents CaravanTabPage As System.Windows.Forms.TabPage
    Friend WithEvents CaravanCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanStarRankBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents CaravanDeleteButton As System.Windows.Forms.Button
    Friend WithEvents CaravanMusicScoreBox As System.Windows.Forms.ComboBox
    Friend WithEvents CaravanMusicDifficultyBox As System.Windows.Forms.ComboBox
    Friend WithEvents CaravanMusicTitleBox As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CaravanMedalValueLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanSR2CountLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanSR1AddButton As System.Windows.Forms.Button
    Friend WithEvents CaravanSR2AddButton As System.Windows.Forms.Button
    Friend WithEvents CaravanNothingAddButton As System.Windows.Forms.Button
    Friend WithEvents CaravanR1AddButton As System.Windows.Forms.Button
    Friend WithEvents CaravanR2AddButton As System.Windows.Forms.Button
    Friend WithEvents CaravanMedalAddButton As System.Windows.Forms.Button
    Friend WithEvents CaravanSR1CountLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanSRCountLabel As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CaravanRCountLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanR1CountLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanR2CountLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanMedalCountLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanTotalCountLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanNothingCountLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanR2NameBox As System.Windows.Forms.ComboBox
    Friend WithEvents CaravanSR1NameBox As System.Windows.Forms.ComboBox
    Friend WithEvents CaravanSR2NameBox As System.Windows.Forms.ComboBox
    Friend WithEvents CaravanR1NameBox As System.Windows.Forms.ComboBox
    Friend WithEvents CaravanMedalUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents CarabanTotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CaravanListView As System.Windows.Forms.ListView
    Friend WithEvents CaravanDropDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanDropRarity1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanDropRarity2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanDropName As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanDropValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanMusicTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanMusicDifficulty As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanMusicScore As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanStarRank As System.Windows.Forms.ColumnHeader
    Friend WithEvents CaravanLoadButton As System.Windows.Forms.Button
    Friend WithEvents CaravanSaveButton As System.Windows.Forms.Button
    Friend WithEvents AutoFormationTabPage As System.Windows.Forms.TabPage
    Friend WithEvents AutoFormationOptionBox As System.Windows.Forms.GroupBox
    Friend WithEvents AutoFormationCenterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoFormationIgnoreSkillCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoFormationSkillLvMaxBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoFormationGuestCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoFormationHealCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TestCountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TestCountLabel As System.Windows.Forms.Label
    Friend WithEvents TestTimeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TestTimeLabel As System.Windows.Forms.Label
    Friend WithEvents AutoFormationDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AutoFormationProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents AutoFormationStartButton As System.Windows.Forms.Button
    Friend WithEvents AutoFormationCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DataEditTabPage As System.Windows.Forms.TabPage
    Friend WithEvents UpdateBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents DBUpdate As System.Windows.Forms.Button
    Friend WithEvents DBTime As System.Windows.Forms.Label
    Friend WithEvents OtherSettingBox As System.Windows.Forms.GroupBox
    Friend WithEvents OneMissCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OverSupportCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OverSupportNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddIdolBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents DelIdolButton As System.Windows.Forms.Button
    Friend WithEvents AddIdolButton As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddIdol_RarityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddIdol_IdolTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents AddIdol_NickNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents NewIdolAplLabel As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents AddIdol_IdolNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents AddIdol_IdolNumNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MusicListTabPage As System.Windows.Forms.TabPage
    Friend WithEvents MusicDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AbilityTabPage As System.Windows.Forms.TabPage
    Friend WithEvents AblChangeButton As System.Windows.Forms.Button
    Friend WithEvents ScaleCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ScaleNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents AvilityLabelDrawCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbilityDrawCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoJudgeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoJudgeLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoGuardCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoGuardLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoHealCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoHealLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoComboCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoComboLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoScoreCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AblInfoScoreLabel As System.Windows.Forms.Label
    Friend WithEvents AbilityDrawPanel As System.Windows.Forms.Panel
    Friend WithEvents AblLifePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AblTgtPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AblIDolPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SupportTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SupportDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MainTabPage As System.Windows.Forms.TabPage
    Friend WithEvents MemberDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MemberTab As System.Windows.Forms.TabControl
    Friend WithEvents PtViewSelectCaptionLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents IdolPotentialTableAdapter As CGCalc.PotentialDBDataSetTableAdapters.IdolPotentialTableAdapter
    Friend WithEvents PtViewSelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SkillTrainingTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GuestLifePtBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GuestLifePtLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GuestViPtBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GuestViPtLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GuestDaPtBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GuestDaPtLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GuestVoPtBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GuestVoPtLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SupportSearchName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupportRarity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupportNickName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupportIdolName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupportIdolType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupportTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupportVocal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupportDance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupportVisual As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberSetBtn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents MemberSearchName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberRarity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberNickName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberIdolName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberIdolType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberIdolNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberRevTotalApl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberRevVo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberRevDa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberRevVi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberRevLife As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberSklType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberSklTgt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberSklEff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberAblLv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberAblInt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberAblRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberAblDur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberAblTgt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberAblEff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberBackup1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberVo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberDa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberVi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberLife As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SearchSelectLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SearchSelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SettingDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DrawSettingMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrawNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrawLight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameSettingMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameKana As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameBoth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoFormationGuestHoldCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dummy1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Dummy2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SearchName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rarity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NickName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdolName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Backup3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdolType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdolNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AblLv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevTotalApl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevVo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevDa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevVi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevLife As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SklType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SklTgt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SklEff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AblInt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AblRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AblDur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AblTgt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AblEff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalApl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Da As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Life As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Voice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoloVer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Special As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupTotalApl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupVo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupDa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupVi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Backup1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupVoGr As DataGridViewTextBoxColumn
    Friend WithEvents SupDaGr As DataGridViewTextBoxColumn
    Friend WithEvents SupViGr As DataGridViewTextBoxColumn
    Friend WithEvents Label8 As Label
    Friend WithEvents AddIdol_KanaTextBox As TextBox
    Friend WithEvents AutoFormationIgnoreOverloadBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoFormationGuardCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChgKanaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugAutoFButton As System.Windows.Forms.Button
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MusicTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MusicTitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebutLvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebutNoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegularLvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegularNoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProLvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProNoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterLvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterNoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterPlusLvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterPlusNoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvaluationCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EvaluationValueLabel As System.Windows.Forms.Label
    Friend WithEvents StatisticsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Statistics0 As System.Windows.Forms.Label
    Friend WithEvents Statistics1 As System.Windows.Forms.Label
    Friend WithEvents Statistics2 As System.Windows.Forms.Label
    Friend WithEvents Statistics3 As System.Windows.Forms.Label
    Friend WithEvents Statistics4 As System.Windows.Forms.Label
    Friend WithEvents Statistics5 As System.Windows.Forms.Label
    Friend WithEvents Statistics6 As System.Windows.Forms.Label
    Friend WithEvents Statistics7 As System.Windows.Forms.Label
    Friend WithEvents Statistics8 As System.Windows.Forms.Label
    Friend WithEvents Statistics9 As System.Windows.Forms.Label
    Friend WithEvents Statistics10 As System.Windows.Forms.Label
    Friend WithEvents Statistics11 As System.Windows.Forms.Label
    Friend WithEvents Statistics12 As System.Windows.Forms.Label
    Friend WithEvents Statistics13 As System.Windows.Forms.Label
    Friend WithEvents Statistics14 As System.Windows.Forms.Label
    Friend WithEvents Statistics15 As System.Windows.Forms.Label
    Friend WithEvents Statistics16 As System.Windows.Forms.Label
    Friend WithEvents Statistics17 As System.Windows.Forms.Label
    Friend WithEvents Statistics18 As System.Windows.Forms.Label
    Friend WithEvents Statistics19 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel11 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PtAllocateSelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents StatisticsTotal0 As System.Windows.Forms.Label
    Friend WithEvents StatisticsTotal1 As System.Windows.Forms.Label
    Friend WithEvents StatisticsTotal2 As System.Windows.Forms.Label
    Friend WithEvents StatisticsTotal3 As System.Windows.Forms.Label
    Friend WithEvents StatisticsTotal4 As System.Windows.Forms.Label
    Friend WithEvents PtIdolName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtDummy1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtDummy2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtIdolKana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtIdolType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtVocal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtDance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtVisual As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtLife As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtBackUp1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtBackUp2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtBackUp3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtBackUp4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtBackUp5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainGuestContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMenuAblLvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuAblLv10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMenuPtVoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVo10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtDa10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtViToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtVi10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLifeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuPtLife10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WinSizeLabel As System.Windows.Forms.Label
    Friend WithEvents WinPosLabel As System.Windows.Forms.Label
    Friend WithEvents WindowPositionHold As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMenu2PtVoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVo10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtDa10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtViToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtVi10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLifeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu2PtLife10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Trainer1Rarity As System.Windows.Forms.ComboBox
    Friend WithEvents Trainer1Lv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Trainer1Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents Trainer1Type As System.Windows.Forms.CheckBox
    Friend WithEvents Trainer1Rate As System.Windows.Forms.Label
    Friend WithEvents Trainer1TotalRate As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TrainingRarityCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TrainingLvCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TrainingRarity As System.Windows.Forms.ComboBox
    Friend WithEvents TrainingLv As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrainingTotalRateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TrainingTotalRate As System.Windows.Forms.Label
    Friend WithEvents Trainer2Rarity As System.Windows.Forms.ComboBox
    Friend WithEvents Trainer3Rarity As System.Windows.Forms.ComboBox
    Friend WithEvents Trainer4Rarity As System.Windows.Forms.ComboBox
    Friend WithEvents Trainer2Type As System.Windows.Forms.CheckBox
    Friend WithEvents Trainer3Type As System.Windows.Forms.CheckBox
    Friend WithEvents Trainer4Type As System.Windows.Forms.CheckBox
    Friend WithEvents Trainer2Lv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Trainer3Lv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Trainer4Lv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Trainer2Rate As System.Windows.Forms.Label
    Friend WithEvents Trainer3Rate As System.Windows.Forms.Label
    Friend WithEvents Trainer4Rate As System.Windows.Forms.Label
    Friend WithEvents Trainer2Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents Trainer3Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents Trainer4Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents Trainer2TotalRate As System.Windows.Forms.Label
    Friend WithEvents Trainer3TotalRate As System.Windows.Forms.Label
    Friend WithEvents Trainer4TotalRate As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TrainingTotalNumCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TrainingTotalNum As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Trainer1NumTotal As System.Windows.Forms.Label
    Friend WithEvents Trainer2NumTotal As System.Windows.Forms.Label
    Friend WithEvents Trainer3NumTotal As System.Windows.Forms.Label
    Friend WithEvents Trainer4NumTotal As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SupportContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMenu3PtVoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVo10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtDa10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtViToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVi0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVi1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVi2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVi3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenu3PtVi4 As ToolStripMenuItem
    Friend WithEvents CMenu3PtVi5 As ToolStripMenuItem
    Friend WithEvents CMenu3PtVi6 As ToolStripMenuItem
    Friend WithEvents CMenu3PtVi7 As ToolStripMenuItem
    Friend WithEvents CMenu3PtVi8 As ToolStripMenuItem
    Friend WithEvents CMenu3PtVi9 As ToolStripMenuItem
    Friend WithEvents CMenu3PtVi10 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLifeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife0 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife1 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife2 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife3 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife4 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife5 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife6 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife7 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife8 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife9 As ToolStripMenuItem
    Friend WithEvents CMenu3PtLife10 As ToolStripMenuItem
    Friend WithEvents SetPotentialButton As Button
    Friend WithEvents SetPotentialGroupBox As GroupBox
    Friend WithEvents SetPtLifeUpDown As NumericUpDown
    Friend WithEvents SetPtViUpDown As NumericUpDown
    Friend WithEvents SetPtDaUpDown As NumericUpDown
    Friend WithEvents SetPtVoUpDown As NumericUpDown
    Friend WithEvents SetPtLifeUpDownLabel As Label
    Friend WithEvents SetPtViUpDownLabel As Label
    Friend WithEvents SetPtDaUpDownLabel As Label
    Friend WithEvents SetPtVoUpDownLabel As Label
    Friend WithEvents AutoFormationPotentialSetBox As CheckBox
    Friend WithEvents AutoFormationMaxOverloadUpDown As NumericUpDown
    Friend WithEvents AutoFormationMaxOverloadCaotionLabel As Label
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Label29 As Label
    Friend WithEvents BatchCalcTabPage As TabPage
    Friend WithEvents BatchGroupBox As GroupBox
    Friend WithEvents Label30 As Label
    Friend WithEvents BatchCalcExplainLabel As Label
    Friend WithEvents BatchTypeBox As ComboBox
    Friend WithEvents BatchExportButton As Button
    Friend WithEvents BatchCalcButton As Button
    Friend WithEvents BatchDataGridView As DataGridView
    Friend WithEvents BatchDifficultBox As ComboBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents BatchLvHighBox As ComboBox
    Friend WithEvents BatchLvLowBox As System.Windows.Forms.ComboBox
    Friend WithEvents BatchProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BatchMusicType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchMusicName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchMusicDifficult As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchMusicLv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchScoreAverage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchMin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchScore1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchScore2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchScore3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchScore4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchScore5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatisticsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatisticsCopyButton As System.Windows.Forms.Button
    Friend WithEvents TSupportTabPage As System.Windows.Forms.TabPage
    Friend WithEvents EvaExplainLabel As System.Windows.Forms.Label
    Friend WithEvents ShowEvaButton As System.Windows.Forms.Button
    Friend WithEvents EvaMaxCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EvaAbl10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents EasyEvaButton As System.Windows.Forms.Button
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents EvaLockCheckedListBox As System.Windows.Forms.CheckedListBox
    Friend WithEvents EvaIgnoreOLCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CheckedListBox6 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox5 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox4 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckedListBox3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents FavMember As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents FavRemove As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents FavUnitName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavCenter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavCenterType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavSecond As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavSecondType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavThird As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavThirdType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavFourth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavFourthType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavFifth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavFifthType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavGuest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FavGuestType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents ProfileTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ProfileTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ProfileSubTabPage As System.Windows.Forms.TabPage
    Friend WithEvents IntroduceSubTabPage As System.Windows.Forms.TabPage
    Friend WithEvents IdolIntroduceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IdolIntroduceTableAdapter As CGCalc.PotentialDBDataSetTableAdapters.IdolIntroduceTableAdapter
    Friend WithEvents IdolProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IdolProfileTableAdapter As CGCalc.PotentialDBDataSetTableAdapters.IdolProfileTableAdapter
    Friend WithEvents ProfileTLP As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ProfHeightLabel As System.Windows.Forms.Label
    Friend WithEvents ProfNameBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProfNameCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfKanaCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfAgeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfTypeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfHeightCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfWeightCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfBloodTypeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfDominantHandCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfBustCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfWaistCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents ProfBirthdayCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfSunSignCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents ProfTypeLabel As System.Windows.Forms.Label
    Friend WithEvents ProfBirthplaceCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfHobbyCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents ProfHobbyLabel As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents ProfCautionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileLVBGP As System.Windows.Forms.Panel
    Friend WithEvents CheckedListBox7 As System.Windows.Forms.CheckedListBox
    Friend WithEvents ProfKanaLabel As System.Windows.Forms.Label
    Friend WithEvents ProfAgeLabel As System.Windows.Forms.Label
    Friend WithEvents ProfWeightLabel As System.Windows.Forms.Label
    Friend WithEvents ProfBloodTypeLabel As System.Windows.Forms.Label
    Friend WithEvents ProfDominantHandLabel As System.Windows.Forms.Label
    Friend WithEvents ProfBustLabel As System.Windows.Forms.Label
    Friend WithEvents ProfWaistLabel As System.Windows.Forms.Label
    Friend WithEvents ProfHipCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfBirthdayLabel As System.Windows.Forms.Label
    Friend WithEvents ProfSunSignLabel As System.Windows.Forms.Label
    Friend WithEvents ProfBirthplaceLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileListView As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents BitrhdayTabPage As System.Windows.Forms.TabPage
    Friend WithEvents NextBirthdayTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label

    'フォーム デザイナで必要です。フォーム デザイナで変更してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"朝比奈こはる", "3/21"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"桜庭ももか", "5/5"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"白石なな", "7/7"}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"氷室れいな", "1/15"}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"青山しおり", "10/2"}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"黒川みお", "12/24"}, -1)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"夏目ひまり", "8/8"}, -1)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"赤城かえで", "11/3"}, -1)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"橘ことね", "6/18"}, -1)
        Me.IdolDBDataSet = New CGCalc.IdolDBDataSet()
        Me.IdolListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdolListTableAdapter = New CGCalc.IdolDBDataSetTableAdapters.IdolListTableAdapter()
        Me.MusicListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MusicListTableAdapter = New CGCalc.IdolDBDataSetTableAdapters.MusicListTableAdapter()
        Me.MusicGeneralTableAdapter = New CGCalc.IdolDBDataSetTableAdapters.MusicGeneralTableAdapter()
        Me.NotesListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NotesListTableAdapter = New CGCalc.IdolDBDataSetTableAdapters.NotesListTableAdapter()
        Me.TableAdapterManager = New CGCalc.IdolDBDataSetTableAdapters.TableAdapterManager()
        Me.PotentialDBDataSet = New CGCalc.PotentialDBDataSet()
        Me.PotentialDBDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdolPotentialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdolPotentialTableAdapter = New CGCalc.PotentialDBDataSetTableAdapters.IdolPotentialTableAdapter()
        Me.IdolIntroduceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdolIntroduceTableAdapter = New CGCalc.PotentialDBDataSetTableAdapters.IdolIntroduceTableAdapter()
        Me.IdolProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdolProfileTableAdapter = New CGCalc.PotentialDBDataSetTableAdapters.IdolProfileTableAdapter()
        Me.LablToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MusicGroup = New System.Windows.Forms.GroupBox()
        Me.MusicTypeLabel = New System.Windows.Forms.Label()
        Me.MusicTypeBox = New System.Windows.Forms.ComboBox()
        Me.MusicDifficultLabel = New System.Windows.Forms.Label()
        Me.MusicDifficultBox = New System.Windows.Forms.ComboBox()
        Me.EmptyLabel1 = New System.Windows.Forms.Label()
        Me.MusicTitleLabel = New System.Windows.Forms.Label()
        Me.MusicTitleBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MusicLvLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NotesLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StaminaLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ExperienceLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AffectionLabel = New System.Windows.Forms.Label()
        Me.RoomGroup = New System.Windows.Forms.GroupBox()
        Me.RoomCuLabel = New System.Windows.Forms.Label()
        Me.RoomCuUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RoomCoLabel = New System.Windows.Forms.Label()
        Me.RoomCoUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RoomPaLabel = New System.Windows.Forms.Label()
        Me.RoomPaUpDown = New System.Windows.Forms.NumericUpDown()
        Me.CenterGroup = New System.Windows.Forms.GroupBox()
        Me.CenterTypeCaptionLabel = New System.Windows.Forms.Label()
        Me.CenterTargetCaptionLabel = New System.Windows.Forms.Label()
        Me.CenterEffectCaptionLabel = New System.Windows.Forms.Label()
        Me.CenterMainCaptionLabel = New System.Windows.Forms.Label()
        Me.CenterTypeLabel = New System.Windows.Forms.Label()
        Me.CenterTargetLabel = New System.Windows.Forms.Label()
        Me.CenterEffectLabel = New System.Windows.Forms.Label()
        Me.CenterGuestCaptionLabel = New System.Windows.Forms.Label()
        Me.GuestTypeLabel = New System.Windows.Forms.Label()
        Me.GuestTargetLabel = New System.Windows.Forms.Label()
        Me.GuestEffectLabel = New System.Windows.Forms.Label()
        Me.EventGroup = New System.Windows.Forms.GroupBox()
        Me.EventTypeLabel = New System.Windows.Forms.Label()
        Me.EventTypeBox = New System.Windows.Forms.ComboBox()
        Me.EventTargetLabel = New System.Windows.Forms.Label()
        Me.EventTargetBox = New System.Windows.Forms.ComboBox()
        Me.EventGrooveLabel = New System.Windows.Forms.Label()
        Me.EventGrooveBox = New System.Windows.Forms.ComboBox()
        Me.EventEffectLabel = New System.Windows.Forms.Label()
        Me.EventEffectUpDown = New System.Windows.Forms.NumericUpDown()
        Me.CalcButton = New System.Windows.Forms.Button()
        Me.CoopModeBox = New System.Windows.Forms.CheckBox()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.AppealBox = New System.Windows.Forms.GroupBox()
        Me.AppealMainCaptionLabel = New System.Windows.Forms.Label()
        Me.AppealMainLabel = New System.Windows.Forms.Label()
        Me.AppealVocalCaptionLabel = New System.Windows.Forms.Label()
        Me.AppealVocalLabel = New System.Windows.Forms.Label()
        Me.AppealGuestCaptionLabel = New System.Windows.Forms.Label()
        Me.AppealGuestLabel = New System.Windows.Forms.Label()
        Me.AppealDanceCaptionLabel = New System.Windows.Forms.Label()
        Me.AppealDanceLabel = New System.Windows.Forms.Label()
        Me.AppealSupportCaptionLabel = New System.Windows.Forms.Label()
        Me.AppealSupportLabel = New System.Windows.Forms.Label()
        Me.AppealVisualCaptionLabel = New System.Windows.Forms.Label()
        Me.AppealVisualLabel = New System.Windows.Forms.Label()
        Me.AppealTotalCaptionLabel = New System.Windows.Forms.Label()
        Me.AppealTotalLabel = New System.Windows.Forms.Label()
        Me.AppealLifeCaptionLabel = New System.Windows.Forms.Label()
        Me.AppealLifeLabel = New System.Windows.Forms.Label()
        Me.AppealChangeButton = New System.Windows.Forms.Button()
        Me.SimpleScoreBox = New System.Windows.Forms.GroupBox()
        Me.ScoreFullComboCaptionLabel = New System.Windows.Forms.Label()
        Me.ScoreFullComboLabel = New System.Windows.Forms.Label()
        Me.BaseScoreCaptionLabel = New System.Windows.Forms.Label()
        Me.BaseScoreLabel = New System.Windows.Forms.Label()
        Me.ScoreModAbilityCaptionLabel = New System.Windows.Forms.Label()
        Me.ScoreModAbilityLabel = New System.Windows.Forms.Label()
        Me.MusicCoefficientCaptionLabel = New System.Windows.Forms.Label()
        Me.MusicCoefficientLabel = New System.Windows.Forms.Label()
        Me.DetailScoreBox = New System.Windows.Forms.GroupBox()
        Me.AverageScoreCaptionLabel = New System.Windows.Forms.Label()
        Me.AverageScoreLabel = New System.Windows.Forms.Label()
        Me.MaxScoreCaptionLabel = New System.Windows.Forms.Label()
        Me.MaxScoreLabel = New System.Windows.Forms.Label()
        Me.ScoreChanceCaptionLabel1 = New System.Windows.Forms.Label()
        Me.ScoreChanceLabel1 = New System.Windows.Forms.Label()
        Me.ScoreChanceCaptionLabel2 = New System.Windows.Forms.Label()
        Me.ScoreChanceLabel2 = New System.Windows.Forms.Label()
        Me.ScoreChanceCaptionLabel3 = New System.Windows.Forms.Label()
        Me.ScoreChanceLabel3 = New System.Windows.Forms.Label()
        Me.ScoreChanceCaptionLabel4 = New System.Windows.Forms.Label()
        Me.ScoreChanceLabel4 = New System.Windows.Forms.Label()
        Me.ScoreChanceCaptionLabel5 = New System.Windows.Forms.Label()
        Me.ScoreChanceLabel5 = New System.Windows.Forms.Label()
        Me.SetPotentialGroupBox = New System.Windows.Forms.GroupBox()
        Me.SetPtVoUpDownLabel = New System.Windows.Forms.Label()
        Me.SetPtVoUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SetPtDaUpDownLabel = New System.Windows.Forms.Label()
        Me.SetPtDaUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SetPtViUpDownLabel = New System.Windows.Forms.Label()
        Me.SetPtViUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SetPtLifeUpDownLabel = New System.Windows.Forms.Label()
        Me.SetPtLifeUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SetAblLvButton = New System.Windows.Forms.Button()
        Me.SetPotentialButton = New System.Windows.Forms.Button()
        Me.CaptureButton = New System.Windows.Forms.Button()
        Me.CopyButton = New System.Windows.Forms.Button()
        Me.MemberTab = New System.Windows.Forms.TabControl()
        Me.MainTabPage = New System.Windows.Forms.TabPage()
        Me.MemberDataGridView = New System.Windows.Forms.DataGridView()
        Me.MemberSetBtn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.MemberSearchName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberRarity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberNickName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberIdolName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberIdolType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberIdolNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberRevTotalApl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberRevVo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberRevDa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberRevVi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberRevLife = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberSklType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberSklTgt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberSklEff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberAblLv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberAblInt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberAblRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberAblDur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberAblTgt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberAblEff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberBackup1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberVo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberDa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberVi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberLife = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportTabPage = New System.Windows.Forms.TabPage()
        Me.SupportDataGridView = New System.Windows.Forms.DataGridView()
        Me.SupportSearchName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportRarity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportNickName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportIdolName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportIdolType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportVocal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportDance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupportVisual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AbilityTabPage = New System.Windows.Forms.TabPage()
        Me.UnitTabPage = New System.Windows.Forms.TabPage()
        Me.AutoFormationTabPage = New System.Windows.Forms.TabPage()
        Me.CaravanTabPage = New System.Windows.Forms.TabPage()
        Me.DataEditTabPage = New System.Windows.Forms.TabPage()
        Me.SkillTrainingTabPage = New System.Windows.Forms.TabPage()
        Me.StatisticsTabPage = New System.Windows.Forms.TabPage()
        Me.BatchCalcTabPage = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.IdolListTab = New System.Windows.Forms.TabControl()
        Me.IdolListTabPage = New System.Windows.Forms.TabPage()
        Me.PotentialTabPage = New System.Windows.Forms.TabPage()
        Me.ProfileTabPage = New System.Windows.Forms.TabPage()
        Me.MusicListTabPage = New System.Windows.Forms.TabPage()
        Me.TSupportTabPage = New System.Windows.Forms.TabPage()
        Me.IdolListView = New System.Windows.Forms.ListView()
        Me.BirthName = New System.Windows.Forms.ColumnHeader()
        Me.Birthday = New System.Windows.Forms.ColumnHeader()
        Me.NotesListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.TempNotesListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.IdolListHeadToolStrip = New System.Windows.Forms.ToolStrip()
        Me.RaritySelectLabel = New System.Windows.Forms.ToolStripLabel()
        Me.RaritySelect = New System.Windows.Forms.ToolStripComboBox()
        Me.TypeSelectLabel = New System.Windows.Forms.ToolStripLabel()
        Me.TypeSelect = New System.Windows.Forms.ToolStripComboBox()
        Me.CenterSelectLabel = New System.Windows.Forms.ToolStripLabel()
        Me.CenterSelect = New System.Windows.Forms.ToolStripComboBox()
        Me.AbilitySelectLabel = New System.Windows.Forms.ToolStripLabel()
        Me.AbilitySelect = New System.Windows.Forms.ToolStripComboBox()
        Me.OtherSelectLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OtherSelect = New System.Windows.Forms.ToolStripComboBox()
        Me.SearchSelectLabel = New System.Windows.Forms.ToolStripLabel()
        Me.SearchSelect = New System.Windows.Forms.ToolStripComboBox()
        Me.SettingDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DrawSettingMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrawNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrawLight = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameSettingMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameKana = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameBoth = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdolDataGridView = New System.Windows.Forms.DataGridView()
        Me.Dummy1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Dummy2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SearchName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rarity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NickName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdolName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Backup3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdolType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdolNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AblLv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevTotalApl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevVo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevDa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevVi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevLife = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SklType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SklTgt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SklEff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AblInt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AblRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AblDur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AblTgt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AblEff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalApl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Da = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Life = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Voice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoloVer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Special = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupTotalApl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupVo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupDa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupVi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Backup1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupVoGr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupDaGr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupViGr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.PtTypeSelectCaptionLabel = New System.Windows.Forms.ToolStripLabel()
        Me.PtTypeSelect = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripLabel()
        Me.PtAllocateSelect = New System.Windows.Forms.ToolStripComboBox()
        Me.PtViewSelectCaptionLabel = New System.Windows.Forms.ToolStripLabel()
        Me.PtViewSelect = New System.Windows.Forms.ToolStripComboBox()
        Me.GuestVoPtLabel = New System.Windows.Forms.ToolStripLabel()
        Me.GuestVoPtBox = New System.Windows.Forms.ToolStripTextBox()
        Me.GuestDaPtLabel = New System.Windows.Forms.ToolStripLabel()
        Me.GuestDaPtBox = New System.Windows.Forms.ToolStripTextBox()
        Me.GuestViPtLabel = New System.Windows.Forms.ToolStripLabel()
        Me.GuestViPtBox = New System.Windows.Forms.ToolStripTextBox()
        Me.GuestLifePtLabel = New System.Windows.Forms.ToolStripLabel()
        Me.GuestLifePtBox = New System.Windows.Forms.ToolStripTextBox()
        Me.PotentialDataGridView = New System.Windows.Forms.DataGridView()
        Me.PtIdolName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtDummy1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtDummy2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtIdolKana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtIdolType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtVocal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtDance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtVisual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtLife = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtBackUp1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtBackUp2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtBackUp3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtBackUp4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtBackUp5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberSetContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FourthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FifthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChgKanaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMenu2PtVoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVo10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtDa10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtViToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtVi10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLifeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu2PtLife10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainGuestContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMenuAblLvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuAblLv10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMenuPtVoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVo10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtDa10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtViToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtVi10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLifeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenuPtLife10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMenuRestIdolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMenu3PtVoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVo10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtDa10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtViToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtVi10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLifeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMenu3PtLife10 = New System.Windows.Forms.ToolStripMenuItem()
        Dim FavoriteButtonStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim FavoriteButtonStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim FavoriteButtonStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AblChangeButton = New System.Windows.Forms.Button()
        Me.ScaleCaptionLabel = New System.Windows.Forms.Label()
        Me.ScaleNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.AbilityDrawCaptionLabel = New System.Windows.Forms.Label()
        Me.AvilityLabelDrawCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.AbilityDrawPanel = New System.Windows.Forms.Panel()
        Me.AblIDolPictureBox = New System.Windows.Forms.PictureBox()
        Me.AblTgtPictureBox = New System.Windows.Forms.PictureBox()
        Me.AblLifePictureBox = New System.Windows.Forms.PictureBox()
        Me.AblInfoScoreCaptionLabel = New System.Windows.Forms.Label()
        Me.AblInfoScoreLabel = New System.Windows.Forms.Label()
        Me.AblInfoComboCaptionLabel = New System.Windows.Forms.Label()
        Me.AblInfoComboLabel = New System.Windows.Forms.Label()
        Me.AblInfoHealCaptionLabel = New System.Windows.Forms.Label()
        Me.AblInfoHealLabel = New System.Windows.Forms.Label()
        Me.AblInfoGuardCaptionLabel = New System.Windows.Forms.Label()
        Me.AblInfoGuardLabel = New System.Windows.Forms.Label()
        Me.AblInfoJudgeCaptionLabel = New System.Windows.Forms.Label()
        Me.AblInfoJudgeLabel = New System.Windows.Forms.Label()
        Me.FavMember = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.FavRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.FavUnitName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavCenter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavCenterType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavSecond = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavSecondType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavThird = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavThirdType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavFourth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavFourthType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavFifth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavFifthType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavGuest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavGuestType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavoriteDataGridView = New System.Windows.Forms.DataGridView()
        Me.AutoFormationCaptionLabel = New System.Windows.Forms.Label()
        Me.AutoFormationCenterCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationGuestHoldCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationGuestCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationHealCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationGuardCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationIgnoreSkillCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationSkillLvMaxBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationPotentialSetBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationIgnoreConceCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoFormationIgnoreOverloadBox = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.AutoFormationMaxOverloadCaotionLabel = New System.Windows.Forms.Label()
        Me.AutoFormationMaxOverloadUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.AutoFormationOptionBox = New System.Windows.Forms.GroupBox()
        Me.AutoFormationStartButton = New System.Windows.Forms.Button()
        Me.AutoFormationProgressBar = New System.Windows.Forms.ProgressBar()
        Me.DebugAutoFButton = New System.Windows.Forms.Button()
        Me.TestCountCaptionLabel = New System.Windows.Forms.Label()
        Me.TestCountLabel = New System.Windows.Forms.Label()
        Me.TestTimeCaptionLabel = New System.Windows.Forms.Label()
        Me.TestTimeLabel = New System.Windows.Forms.Label()
        Me.EvaluationCaptionLabel = New System.Windows.Forms.Label()
        Me.EvaluationValueLabel = New System.Windows.Forms.Label()
        Me.Column7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutoFormationDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.DBTime = New System.Windows.Forms.Label()
        Me.DBUpdate = New System.Windows.Forms.Button()
        Me.UpdateBox = New System.Windows.Forms.GroupBox()
        Me.OneMissCheckBox = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.OverSupportCheckBox = New System.Windows.Forms.CheckBox()
        Me.OverSupportNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.WindowPositionHold = New System.Windows.Forms.CheckBox()
        Me.WinSizeLabel = New System.Windows.Forms.Label()
        Me.WinPosLabel = New System.Windows.Forms.Label()
        Me.OtherSettingBox = New System.Windows.Forms.GroupBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.AddIdol_RarityComboBox = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.AddIdol_IdolTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.AddIdol_NickNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.AddIdol_IdolNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AddIdol_KanaTextBox = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.AddIdol_IdolNumNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.NewIdolAplLabel = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.AddIdolButton = New System.Windows.Forms.Button()
        Me.DelIdolButton = New System.Windows.Forms.Button()
        Me.AddIdolBox = New System.Windows.Forms.GroupBox()
        Me.MusicTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MusicTitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebutLvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebutNoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegularLvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegularNoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProLvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProNoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterLvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterNoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterPlusLvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterPlusNoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MusicDataGridView = New System.Windows.Forms.DataGridView()
        Me.EvaExplainLabel = New System.Windows.Forms.Label()
        Me.ShowEvaButton = New System.Windows.Forms.Button()
        Me.EasyEvaButton = New System.Windows.Forms.Button()
        Me.EvaMaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.EvaAbl10CheckBox = New System.Windows.Forms.CheckBox()
        Me.EvaIgnoreOLCheckBox = New System.Windows.Forms.CheckBox()
        Me.EvaIgnoreConceCheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.EvaLockCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CaravanCaptionLabel = New System.Windows.Forms.Label()
        Me.CaravanMusicTitleBox = New System.Windows.Forms.ComboBox()
        Me.CaravanMusicDifficultyBox = New System.Windows.Forms.ComboBox()
        Me.CaravanMusicScoreBox = New System.Windows.Forms.ComboBox()
        Me.CaravanStarRankBox = New System.Windows.Forms.NumericUpDown()
        Me.CaravanSR1AddButton = New System.Windows.Forms.Button()
        Me.CaravanSR1NameBox = New System.Windows.Forms.ComboBox()
        Me.CaravanSR1CountLabel = New System.Windows.Forms.Label()
        Me.CaravanSRCountLabel = New System.Windows.Forms.Label()
        Me.CaravanSR2AddButton = New System.Windows.Forms.Button()
        Me.CaravanSR2NameBox = New System.Windows.Forms.ComboBox()
        Me.CaravanSR2CountLabel = New System.Windows.Forms.Label()
        Me.CaravanR1AddButton = New System.Windows.Forms.Button()
        Me.CaravanR1NameBox = New System.Windows.Forms.ComboBox()
        Me.CaravanR1CountLabel = New System.Windows.Forms.Label()
        Me.CaravanRCountLabel = New System.Windows.Forms.Label()
        Me.CaravanR2AddButton = New System.Windows.Forms.Button()
        Me.CaravanR2NameBox = New System.Windows.Forms.ComboBox()
        Me.CaravanR2CountLabel = New System.Windows.Forms.Label()
        Me.CaravanMedalAddButton = New System.Windows.Forms.Button()
        Me.CaravanMedalUpDown = New System.Windows.Forms.NumericUpDown()
        Me.CaravanMedalCountLabel = New System.Windows.Forms.Label()
        Me.CaravanMedalValueLabel = New System.Windows.Forms.Label()
        Me.CaravanNothingAddButton = New System.Windows.Forms.Button()
        Me.CaravanNothingCountLabel = New System.Windows.Forms.Label()
        Me.CarabanTotalCaptionLabel = New System.Windows.Forms.Label()
        Me.CaravanTotalCountLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CaravanListView = New System.Windows.Forms.ListView()
        Me.CaravanDropDate = New System.Windows.Forms.ColumnHeader()
        Me.CaravanDropRarity1 = New System.Windows.Forms.ColumnHeader()
        Me.CaravanDropRarity2 = New System.Windows.Forms.ColumnHeader()
        Me.CaravanDropName = New System.Windows.Forms.ColumnHeader()
        Me.CaravanDropValue = New System.Windows.Forms.ColumnHeader()
        Me.CaravanMusicTitle = New System.Windows.Forms.ColumnHeader()
        Me.CaravanMusicDifficulty = New System.Windows.Forms.ColumnHeader()
        Me.CaravanMusicScore = New System.Windows.Forms.ColumnHeader()
        Me.CaravanStarRank = New System.Windows.Forms.ColumnHeader()
        Me.CaravanDeleteButton = New System.Windows.Forms.Button()
        Me.CaravanLoadButton = New System.Windows.Forms.Button()
        Me.CaravanSaveButton = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TrainingRarityCaptionLabel = New System.Windows.Forms.Label()
        Me.TrainingRarity = New System.Windows.Forms.ComboBox()
        Me.TrainingLvCaptionLabel = New System.Windows.Forms.Label()
        Me.TrainingLv = New System.Windows.Forms.NumericUpDown()
        Me.TrainingTotalRateCaptionLabel = New System.Windows.Forms.Label()
        Me.TrainingTotalRate = New System.Windows.Forms.Label()
        Me.TrainingTotalNumCaptionLabel = New System.Windows.Forms.Label()
        Me.TrainingTotalNum = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Trainer1Rarity = New System.Windows.Forms.ComboBox()
        Me.Trainer1Lv = New System.Windows.Forms.NumericUpDown()
        Me.Trainer1Type = New System.Windows.Forms.CheckBox()
        Me.Trainer1Rate = New System.Windows.Forms.Label()
        Me.Trainer1Num = New System.Windows.Forms.NumericUpDown()
        Me.Trainer1TotalRate = New System.Windows.Forms.Label()
        Me.Trainer1NumTotal = New System.Windows.Forms.Label()
        Me.Trainer2Rarity = New System.Windows.Forms.ComboBox()
        Me.Trainer2Lv = New System.Windows.Forms.NumericUpDown()
        Me.Trainer2Type = New System.Windows.Forms.CheckBox()
        Me.Trainer2Rate = New System.Windows.Forms.Label()
        Me.Trainer2Num = New System.Windows.Forms.NumericUpDown()
        Me.Trainer2TotalRate = New System.Windows.Forms.Label()
        Me.Trainer2NumTotal = New System.Windows.Forms.Label()
        Me.Trainer3Rarity = New System.Windows.Forms.ComboBox()
        Me.Trainer3Lv = New System.Windows.Forms.NumericUpDown()
        Me.Trainer3Type = New System.Windows.Forms.CheckBox()
        Me.Trainer3Rate = New System.Windows.Forms.Label()
        Me.Trainer3Num = New System.Windows.Forms.NumericUpDown()
        Me.Trainer3TotalRate = New System.Windows.Forms.Label()
        Me.Trainer3NumTotal = New System.Windows.Forms.Label()
        Me.Trainer4Rarity = New System.Windows.Forms.ComboBox()
        Me.Trainer4Lv = New System.Windows.Forms.NumericUpDown()
        Me.Trainer4Type = New System.Windows.Forms.CheckBox()
        Me.Trainer4Rate = New System.Windows.Forms.Label()
        Me.Trainer4Num = New System.Windows.Forms.NumericUpDown()
        Me.Trainer4TotalRate = New System.Windows.Forms.Label()
        Me.Trainer4NumTotal = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Statistics0 = New System.Windows.Forms.Label()
        Me.Statistics1 = New System.Windows.Forms.Label()
        Me.Statistics2 = New System.Windows.Forms.Label()
        Me.Statistics3 = New System.Windows.Forms.Label()
        Me.StatisticsTotal0 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Statistics4 = New System.Windows.Forms.Label()
        Me.Statistics5 = New System.Windows.Forms.Label()
        Me.Statistics6 = New System.Windows.Forms.Label()
        Me.Statistics7 = New System.Windows.Forms.Label()
        Me.StatisticsTotal1 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Statistics8 = New System.Windows.Forms.Label()
        Me.Statistics9 = New System.Windows.Forms.Label()
        Me.Statistics10 = New System.Windows.Forms.Label()
        Me.Statistics11 = New System.Windows.Forms.Label()
        Me.StatisticsTotal2 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Statistics12 = New System.Windows.Forms.Label()
        Me.Statistics13 = New System.Windows.Forms.Label()
        Me.Statistics14 = New System.Windows.Forms.Label()
        Me.Statistics15 = New System.Windows.Forms.Label()
        Me.StatisticsTotal3 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Statistics16 = New System.Windows.Forms.Label()
        Me.Statistics17 = New System.Windows.Forms.Label()
        Me.Statistics18 = New System.Windows.Forms.Label()
        Me.Statistics19 = New System.Windows.Forms.Label()
        Me.StatisticsTotal4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.StatisticsTextBox = New System.Windows.Forms.TextBox()
        Me.StatisticsCopyButton = New System.Windows.Forms.Button()
        Me.BatchGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.BatchTypeBox = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.BatchDifficultBox = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.BatchLvLowBox = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.BatchLvHighBox = New System.Windows.Forms.ComboBox()
        Me.BatchCalcButton = New System.Windows.Forms.Button()
        Me.BatchCalcExplainLabel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BatchProgressBar = New System.Windows.Forms.ProgressBar()
        Me.BatchExportButton = New System.Windows.Forms.Button()
        Me.BatchDataGridView = New System.Windows.Forms.DataGridView()
        Me.BatchMusicType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchMusicName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchMusicDifficult = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchMusicLv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchScoreAverage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchMin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchScore1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchScore2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchScore3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchScore4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchScore5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox3 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox6 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox4 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox5 = New System.Windows.Forms.CheckedListBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column15 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column23 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column28 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfileTabControl = New System.Windows.Forms.TabControl()
        Me.ProfileSubTabPage = New System.Windows.Forms.TabPage()
        Me.ProfileTLP = New System.Windows.Forms.TableLayoutPanel()
        Me.ProfNameCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfNameBox = New System.Windows.Forms.ComboBox()
        Me.ProfKanaCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfKanaLabel = New System.Windows.Forms.Label()
        Me.ProfAgeCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfAgeLabel = New System.Windows.Forms.Label()
        Me.ProfTypeCaptionLabel = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.ProfTypeLabel = New System.Windows.Forms.Label()
        Me.ProfHeightCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfHeightLabel = New System.Windows.Forms.Label()
        Me.ProfWeightCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfWeightLabel = New System.Windows.Forms.Label()
        Me.ProfBloodTypeCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfBloodTypeLabel = New System.Windows.Forms.Label()
        Me.ProfDominantHandCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfDominantHandLabel = New System.Windows.Forms.Label()
        Me.ProfBustCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfBustLabel = New System.Windows.Forms.Label()
        Me.ProfWaistCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfWaistLabel = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.ProfHipCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfBirthdayCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfBirthdayLabel = New System.Windows.Forms.Label()
        Me.ProfSunSignCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfSunSignLabel = New System.Windows.Forms.Label()
        Me.ProfBirthplaceCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfBirthplaceLabel = New System.Windows.Forms.Label()
        Me.ProfHobbyCaptionLabel = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ProfHobbyLabel = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.ProfCautionLabel = New System.Windows.Forms.Label()
        Me.CheckedListBox7 = New System.Windows.Forms.CheckedListBox()
        Me.ProfileLVBGP = New System.Windows.Forms.Panel()
        Me.ProfileListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.IntroduceSubTabPage = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.BitrhdayTabPage = New System.Windows.Forms.TabPage()
        Me.NextBirthdayTabPage = New System.Windows.Forms.TabPage()
        Me.MusicGroup.SuspendLayout()
        Me.RoomGroup.SuspendLayout()
        Me.CenterGroup.SuspendLayout()
        Me.EventGroup.SuspendLayout()
        Me.AppealBox.SuspendLayout()
        Me.SimpleScoreBox.SuspendLayout()
        Me.DetailScoreBox.SuspendLayout()
        Me.SetPotentialGroupBox.SuspendLayout()
        Me.MemberTab.SuspendLayout()
        Me.MainTabPage.SuspendLayout()
        Me.SupportTabPage.SuspendLayout()
        Me.IdolListTab.SuspendLayout()
        CType(Me.RoomCuUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomCoUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomPaUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventEffectUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetPtVoUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetPtDaUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetPtViUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetPtLifeUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdolDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdolListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MusicListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PotentialDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PotentialDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdolPotentialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdolIntroduceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdolProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IdolListTabPage.SuspendLayout()
        Me.IdolListHeadToolStrip.SuspendLayout()
        CType(Me.IdolDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PotentialTabPage.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.PotentialDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MemberSetContextMenuStrip.SuspendLayout()
        Me.MainGuestContextMenuStrip.SuspendLayout()
        Me.SupportContextMenuStrip.SuspendLayout()
        Me.TSupportTabPage.SuspendLayout()
        Me.MusicListTabPage.SuspendLayout()
        Me.DataEditTabPage.SuspendLayout()
        Me.AutoFormationTabPage.SuspendLayout()
        Me.UnitTabPage.SuspendLayout()
        Me.AbilityTabPage.SuspendLayout()
        Me.AbilityDrawPanel.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.AutoFormationOptionBox.SuspendLayout()
        Me.UpdateBox.SuspendLayout()
        Me.OtherSettingBox.SuspendLayout()
        Me.AddIdolBox.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.ScaleNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AblIDolPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AblTgtPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AblLifePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FavoriteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoFormationMaxOverloadUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoFormationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverSupportNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddIdol_IdolNumNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MusicDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CaravanTabPage.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SkillTrainingTabPage.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.StatisticsTabPage.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.BatchCalcTabPage.SuspendLayout()
        Me.BatchGroupBox.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.CaravanStarRankBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaravanMedalUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainer1Lv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainer1Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainer2Lv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainer2Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainer3Lv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainer3Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainer4Lv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainer4Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProfileTabPage.SuspendLayout()
        Me.ProfileTabControl.SuspendLayout()
        Me.ProfileSubTabPage.SuspendLayout()
        Me.ProfileTLP.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.ProfileLVBGP.SuspendLayout()
        Me.IntroduceSubTabPage.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdolDBDataSet
        '
        Me.IdolDBDataSet.DataSetName = "IdolDBDataSet"
        Me.IdolDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IdolListBindingSource
        '
        Me.IdolListBindingSource.DataMember = "IdolList"
        Me.IdolListBindingSource.DataSource = Me.IdolDBDataSet
        '
        'IdolListTableAdapter
        '
        Me.IdolListTableAdapter.ClearBeforeFill = True
        '
        'MusicListBindingSource
        '
        Me.MusicListBindingSource.DataMember = "MusicList"
        Me.MusicListBindingSource.DataSource = Me.IdolDBDataSet
        '
        'MusicListTableAdapter
        '
        Me.MusicListTableAdapter.ClearBeforeFill = True
        '
        'MusicGeneralTableAdapter
        '
        Me.MusicGeneralTableAdapter.ClearBeforeFill = True
        '
        'NotesListBindingSource
        '
        Me.NotesListBindingSource.DataMember = "NotesList"
        Me.NotesListBindingSource.DataSource = Me.IdolDBDataSet
        '
        'NotesListTableAdapter
        '
        Me.NotesListTableAdapter.ClearBeforeFill = True
        '
        'PotentialDBDataSet
        '
        Me.PotentialDBDataSet.DataSetName = "PotentialDBDataSet"
        Me.PotentialDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PotentialDBDataSetBindingSource
        '
        Me.PotentialDBDataSetBindingSource.DataSource = Me.PotentialDBDataSet
        '
        'IdolPotentialBindingSource
        '
        Me.IdolPotentialBindingSource.DataMember = "IdolPotential"
        Me.IdolPotentialBindingSource.DataSource = Me.PotentialDBDataSet
        '
        'IdolPotentialTableAdapter
        '
        Me.IdolPotentialTableAdapter.ClearBeforeFill = True
        '
        'IdolIntroduceBindingSource
        '
        Me.IdolIntroduceBindingSource.DataMember = "IdolIntroduce"
        Me.IdolIntroduceBindingSource.DataSource = Me.PotentialDBDataSet
        '
        'IdolIntroduceTableAdapter
        '
        Me.IdolIntroduceTableAdapter.ClearBeforeFill = True
        '
        'IdolProfileBindingSource
        '
        Me.IdolProfileBindingSource.DataMember = "IdolProfile"
        Me.IdolProfileBindingSource.DataSource = Me.PotentialDBDataSet
        '
        'IdolProfileTableAdapter
        '
        Me.IdolProfileTableAdapter.ClearBeforeFill = True
        '
        'MusicGroup
        '
        Me.MusicGroup.Controls.Add(Me.MusicTypeLabel)
        Me.MusicGroup.Controls.Add(Me.MusicTypeBox)
        Me.MusicGroup.Controls.Add(Me.MusicDifficultLabel)
        Me.MusicGroup.Controls.Add(Me.MusicDifficultBox)
        Me.MusicGroup.Controls.Add(Me.EmptyLabel1)
        Me.MusicGroup.Controls.Add(Me.MusicTitleLabel)
        Me.MusicGroup.Controls.Add(Me.MusicTitleBox)
        Me.MusicGroup.Controls.Add(Me.Label1)
        Me.MusicGroup.Controls.Add(Me.MusicLvLabel)
        Me.MusicGroup.Controls.Add(Me.Label2)
        Me.MusicGroup.Controls.Add(Me.NotesLabel)
        Me.MusicGroup.Controls.Add(Me.Label3)
        Me.MusicGroup.Controls.Add(Me.TimeLabel)
        Me.MusicGroup.Controls.Add(Me.Label4)
        Me.MusicGroup.Controls.Add(Me.StaminaLabel)
        Me.MusicGroup.Controls.Add(Me.Label5)
        Me.MusicGroup.Controls.Add(Me.ExperienceLabel)
        Me.MusicGroup.Controls.Add(Me.Label6)
        Me.MusicGroup.Controls.Add(Me.AffectionLabel)
        Me.MusicGroup.Location = New System.Drawing.Point(3, 3)
        Me.MusicGroup.Name = "MusicGroup"
        Me.MusicGroup.Size = New System.Drawing.Size(400, 112)
        Me.MusicGroup.TabIndex = 0
        Me.MusicGroup.Text = "楽曲データ"
        '
        'MusicTypeLabel
        '
        Me.MusicTypeLabel.Location = New System.Drawing.Point(6, 18)
        Me.MusicTypeLabel.Name = "MusicTypeLabel"
        Me.MusicTypeLabel.Size = New System.Drawing.Size(50, 20)
        Me.MusicTypeLabel.TabIndex = 0
        Me.MusicTypeLabel.Text = "タイプ"
        Me.MusicTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MusicTypeBox
        '
        Me.MusicTypeBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MusicTypeBox.FormattingEnabled = True
        Me.MusicTypeBox.Items.AddRange(New Object() {"全タイプ", "キュート", "クール", "パッション"})
        Me.MusicTypeBox.Location = New System.Drawing.Point(60, 18)
        Me.MusicTypeBox.Name = "MusicTypeBox"
        Me.MusicTypeBox.Size = New System.Drawing.Size(100, 20)
        Me.MusicTypeBox.TabIndex = 1
        '
        'MusicDifficultLabel
        '
        Me.MusicDifficultLabel.Location = New System.Drawing.Point(170, 18)
        Me.MusicDifficultLabel.Name = "MusicDifficultLabel"
        Me.MusicDifficultLabel.Size = New System.Drawing.Size(50, 20)
        Me.MusicDifficultLabel.TabIndex = 2
        Me.MusicDifficultLabel.Text = "難易度"
        Me.MusicDifficultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MusicDifficultBox
        '
        Me.MusicDifficultBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MusicDifficultBox.FormattingEnabled = True
        Me.MusicDifficultBox.Items.AddRange(New Object() {"Debut", "Regular", "Pro", "Master", "Master+"})
        Me.MusicDifficultBox.Location = New System.Drawing.Point(224, 18)
        Me.MusicDifficultBox.Name = "MusicDifficultBox"
        Me.MusicDifficultBox.Size = New System.Drawing.Size(100, 20)
        Me.MusicDifficultBox.TabIndex = 3
        '
        'EmptyLabel1
        '
        Me.EmptyLabel1.AutoSize = True
        Me.EmptyLabel1.Location = New System.Drawing.Point(334, 22)
        Me.EmptyLabel1.Name = "EmptyLabel1"
        Me.EmptyLabel1.Size = New System.Drawing.Size(0, 12)
        Me.EmptyLabel1.TabIndex = 4
        '
        'MusicTitleLabel
        '
        Me.MusicTitleLabel.Location = New System.Drawing.Point(6, 44)
        Me.MusicTitleLabel.Name = "MusicTitleLabel"
        Me.MusicTitleLabel.Size = New System.Drawing.Size(50, 20)
        Me.MusicTitleLabel.TabIndex = 5
        Me.MusicTitleLabel.Text = "曲名"
        Me.MusicTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MusicTitleBox
        '
        Me.MusicTitleBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MusicTitleBox.FormattingEnabled = True
        Me.MusicTitleBox.Location = New System.Drawing.Point(60, 44)
        Me.MusicTitleBox.Name = "MusicTitleBox"
        Me.MusicTitleBox.Size = New System.Drawing.Size(330, 20)
        Me.MusicTitleBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Lv"
        '
        'MusicLvLabel
        '
        Me.MusicLvLabel.AutoSize = True
        Me.MusicLvLabel.Location = New System.Drawing.Point(66, 72)
        Me.MusicLvLabel.Name = "MusicLvLabel"
        Me.MusicLvLabel.Size = New System.Drawing.Size(7, 12)
        Me.MusicLvLabel.TabIndex = 8
        Me.MusicLvLabel.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(136, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 12)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "ノーツ"
        '
        'NotesLabel
        '
        Me.NotesLabel.AutoSize = True
        Me.NotesLabel.Location = New System.Drawing.Point(196, 72)
        Me.NotesLabel.Name = "NotesLabel"
        Me.NotesLabel.Size = New System.Drawing.Size(7, 12)
        Me.NotesLabel.TabIndex = 10
        Me.NotesLabel.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(266, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 12)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "時間(秒)"
        '
        'TimeLabel
        '
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.Location = New System.Drawing.Point(326, 72)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(7, 12)
        Me.TimeLabel.TabIndex = 12
        Me.TimeLabel.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "スタミナ"
        '
        'StaminaLabel
        '
        Me.StaminaLabel.AutoSize = True
        Me.StaminaLabel.Location = New System.Drawing.Point(66, 92)
        Me.StaminaLabel.Name = "StaminaLabel"
        Me.StaminaLabel.Size = New System.Drawing.Size(7, 12)
        Me.StaminaLabel.TabIndex = 14
        Me.StaminaLabel.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(136, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 12)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "経験値"
        '
        'ExperienceLabel
        '
        Me.ExperienceLabel.AutoSize = True
        Me.ExperienceLabel.Location = New System.Drawing.Point(196, 92)
        Me.ExperienceLabel.Name = "ExperienceLabel"
        Me.ExperienceLabel.Size = New System.Drawing.Size(7, 12)
        Me.ExperienceLabel.TabIndex = 16
        Me.ExperienceLabel.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(266, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 12)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "親愛度"
        '
        'AffectionLabel
        '
        Me.AffectionLabel.AutoSize = True
        Me.AffectionLabel.Location = New System.Drawing.Point(326, 92)
        Me.AffectionLabel.Name = "AffectionLabel"
        Me.AffectionLabel.Size = New System.Drawing.Size(7, 12)
        Me.AffectionLabel.TabIndex = 18
        Me.AffectionLabel.Text = "0"
        '
        'RoomGroup
        '
        Me.RoomGroup.Controls.Add(Me.RoomCuLabel)
        Me.RoomGroup.Controls.Add(Me.RoomCuUpDown)
        Me.RoomGroup.Controls.Add(Me.RoomCoLabel)
        Me.RoomGroup.Controls.Add(Me.RoomCoUpDown)
        Me.RoomGroup.Controls.Add(Me.RoomPaLabel)
        Me.RoomGroup.Controls.Add(Me.RoomPaUpDown)
        Me.RoomGroup.Location = New System.Drawing.Point(409, 3)
        Me.RoomGroup.Name = "RoomGroup"
        Me.RoomGroup.Size = New System.Drawing.Size(130, 112)
        Me.RoomGroup.TabIndex = 1
        Me.RoomGroup.Text = "ルーム(%)"
        '
        'RoomCuLabel
        '
        Me.RoomCuLabel.AutoSize = True
        Me.RoomCuLabel.Location = New System.Drawing.Point(6, 22)
        Me.RoomCuLabel.Name = "RoomCuLabel"
        Me.RoomCuLabel.Size = New System.Drawing.Size(49, 12)
        Me.RoomCuLabel.TabIndex = 0
        Me.RoomCuLabel.Text = "キュート"
        '
        'RoomCuUpDown
        '
        Me.RoomCuUpDown.Location = New System.Drawing.Point(72, 18)
        Me.RoomCuUpDown.Name = "RoomCuUpDown"
        Me.RoomCuUpDown.Size = New System.Drawing.Size(50, 19)
        Me.RoomCuUpDown.TabIndex = 1
        '
        'RoomCoLabel
        '
        Me.RoomCoLabel.AutoSize = True
        Me.RoomCoLabel.Location = New System.Drawing.Point(6, 47)
        Me.RoomCoLabel.Name = "RoomCoLabel"
        Me.RoomCoLabel.Size = New System.Drawing.Size(37, 12)
        Me.RoomCoLabel.TabIndex = 2
        Me.RoomCoLabel.Text = "クール"
        '
        'RoomCoUpDown
        '
        Me.RoomCoUpDown.Location = New System.Drawing.Point(72, 43)
        Me.RoomCoUpDown.Name = "RoomCoUpDown"
        Me.RoomCoUpDown.Size = New System.Drawing.Size(50, 19)
        Me.RoomCoUpDown.TabIndex = 3
        '
        'RoomPaLabel
        '
        Me.RoomPaLabel.AutoSize = True
        Me.RoomPaLabel.Location = New System.Drawing.Point(6, 72)
        Me.RoomPaLabel.Name = "RoomPaLabel"
        Me.RoomPaLabel.Size = New System.Drawing.Size(61, 12)
        Me.RoomPaLabel.TabIndex = 4
        Me.RoomPaLabel.Text = "パッション"
        '
        'RoomPaUpDown
        '
        Me.RoomPaUpDown.Location = New System.Drawing.Point(72, 68)
        Me.RoomPaUpDown.Name = "RoomPaUpDown"
        Me.RoomPaUpDown.Size = New System.Drawing.Size(50, 19)
        Me.RoomPaUpDown.TabIndex = 5
        '
        'CenterGroup
        '
        Me.CenterGroup.Controls.Add(Me.CenterTypeCaptionLabel)
        Me.CenterGroup.Controls.Add(Me.CenterTargetCaptionLabel)
        Me.CenterGroup.Controls.Add(Me.CenterEffectCaptionLabel)
        Me.CenterGroup.Controls.Add(Me.CenterMainCaptionLabel)
        Me.CenterGroup.Controls.Add(Me.CenterTypeLabel)
        Me.CenterGroup.Controls.Add(Me.CenterTargetLabel)
        Me.CenterGroup.Controls.Add(Me.CenterEffectLabel)
        Me.CenterGroup.Controls.Add(Me.CenterGuestCaptionLabel)
        Me.CenterGroup.Controls.Add(Me.GuestTypeLabel)
        Me.CenterGroup.Controls.Add(Me.GuestTargetLabel)
        Me.CenterGroup.Controls.Add(Me.GuestEffectLabel)
        Me.CenterGroup.Location = New System.Drawing.Point(545, 3)
        Me.CenterGroup.Name = "CenterGroup"
        Me.CenterGroup.Size = New System.Drawing.Size(270, 112)
        Me.CenterGroup.TabIndex = 2
        Me.CenterGroup.Text = "センター効果"
        '
        'CenterTypeCaptionLabel
        '
        Me.CenterTypeCaptionLabel.AutoSize = True
        Me.CenterTypeCaptionLabel.Location = New System.Drawing.Point(62, 18)
        Me.CenterTypeCaptionLabel.Name = "CenterTypeCaptionLabel"
        Me.CenterTypeCaptionLabel.Size = New System.Drawing.Size(37, 12)
        Me.CenterTypeCaptionLabel.TabIndex = 0
        Me.CenterTypeCaptionLabel.Text = "タイプ"
        '
        'CenterTargetCaptionLabel
        '
        Me.CenterTargetCaptionLabel.AutoSize = True
        Me.CenterTargetCaptionLabel.Location = New System.Drawing.Point(146, 18)
        Me.CenterTargetCaptionLabel.Name = "CenterTargetCaptionLabel"
        Me.CenterTargetCaptionLabel.Size = New System.Drawing.Size(25, 12)
        Me.CenterTargetCaptionLabel.TabIndex = 1
        Me.CenterTargetCaptionLabel.Text = "対象"
        '
        'CenterEffectCaptionLabel
        '
        Me.CenterEffectCaptionLabel.AutoSize = True
        Me.CenterEffectCaptionLabel.Location = New System.Drawing.Point(220, 18)
        Me.CenterEffectCaptionLabel.Name = "CenterEffectCaptionLabel"
        Me.CenterEffectCaptionLabel.Size = New System.Drawing.Size(43, 12)
        Me.CenterEffectCaptionLabel.TabIndex = 2
        Me.CenterEffectCaptionLabel.Text = "効果(%)"
        '
        'CenterMainCaptionLabel
        '
        Me.CenterMainCaptionLabel.AutoSize = True
        Me.CenterMainCaptionLabel.Location = New System.Drawing.Point(6, 40)
        Me.CenterMainCaptionLabel.Name = "CenterMainCaptionLabel"
        Me.CenterMainCaptionLabel.Size = New System.Drawing.Size(49, 12)
        Me.CenterMainCaptionLabel.TabIndex = 3
        Me.CenterMainCaptionLabel.Text = "センター"
        '
        'CenterTypeLabel
        '
        Me.CenterTypeLabel.Location = New System.Drawing.Point(62, 36)
        Me.CenterTypeLabel.Name = "CenterTypeLabel"
        Me.CenterTypeLabel.Size = New System.Drawing.Size(80, 20)
        Me.CenterTypeLabel.TabIndex = 4
        Me.CenterTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CenterTargetLabel
        '
        Me.CenterTargetLabel.Location = New System.Drawing.Point(146, 36)
        Me.CenterTargetLabel.Name = "CenterTargetLabel"
        Me.CenterTargetLabel.Size = New System.Drawing.Size(70, 20)
        Me.CenterTargetLabel.TabIndex = 5
        Me.CenterTargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CenterEffectLabel
        '
        Me.CenterEffectLabel.Location = New System.Drawing.Point(220, 36)
        Me.CenterEffectLabel.Name = "CenterEffectLabel"
        Me.CenterEffectLabel.Size = New System.Drawing.Size(44, 20)
        Me.CenterEffectLabel.TabIndex = 6
        Me.CenterEffectLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CenterGuestCaptionLabel
        '
        Me.CenterGuestCaptionLabel.AutoSize = True
        Me.CenterGuestCaptionLabel.Location = New System.Drawing.Point(6, 66)
        Me.CenterGuestCaptionLabel.Name = "CenterGuestCaptionLabel"
        Me.CenterGuestCaptionLabel.Size = New System.Drawing.Size(37, 12)
        Me.CenterGuestCaptionLabel.TabIndex = 7
        Me.CenterGuestCaptionLabel.Text = "ゲスト"
        '
        'GuestTypeLabel
        '
        Me.GuestTypeLabel.Location = New System.Drawing.Point(62, 62)
        Me.GuestTypeLabel.Name = "GuestTypeLabel"
        Me.GuestTypeLabel.Size = New System.Drawing.Size(80, 20)
        Me.GuestTypeLabel.TabIndex = 8
        Me.GuestTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GuestTargetLabel
        '
        Me.GuestTargetLabel.Location = New System.Drawing.Point(146, 62)
        Me.GuestTargetLabel.Name = "GuestTargetLabel"
        Me.GuestTargetLabel.Size = New System.Drawing.Size(70, 20)
        Me.GuestTargetLabel.TabIndex = 9
        Me.GuestTargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GuestEffectLabel
        '
        Me.GuestEffectLabel.Location = New System.Drawing.Point(220, 62)
        Me.GuestEffectLabel.Name = "GuestEffectLabel"
        Me.GuestEffectLabel.Size = New System.Drawing.Size(44, 20)
        Me.GuestEffectLabel.TabIndex = 10
        Me.GuestEffectLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EventGroup
        '
        Me.EventGroup.Controls.Add(Me.EventTypeLabel)
        Me.EventGroup.Controls.Add(Me.EventTypeBox)
        Me.EventGroup.Controls.Add(Me.EventTargetLabel)
        Me.EventGroup.Controls.Add(Me.EventTargetBox)
        Me.EventGroup.Controls.Add(Me.EventGrooveLabel)
        Me.EventGroup.Controls.Add(Me.EventGrooveBox)
        Me.EventGroup.Controls.Add(Me.EventEffectLabel)
        Me.EventGroup.Controls.Add(Me.EventEffectUpDown)
        Me.EventGroup.Location = New System.Drawing.Point(821, 3)
        Me.EventGroup.Name = "EventGroup"
        Me.EventGroup.Size = New System.Drawing.Size(320, 112)
        Me.EventGroup.TabIndex = 3
        Me.EventGroup.Text = "イベント"
        '
        'EventTypeLabel
        '
        Me.EventTypeLabel.Location = New System.Drawing.Point(6, 18)
        Me.EventTypeLabel.Name = "EventTypeLabel"
        Me.EventTypeLabel.Size = New System.Drawing.Size(60, 20)
        Me.EventTypeLabel.TabIndex = 0
        Me.EventTypeLabel.Text = "タイプ"
        Me.EventTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EventTypeBox
        '
        Me.EventTypeBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventTypeBox.FormattingEnabled = True
        Me.EventTypeBox.Items.AddRange(New Object() {"", "全タイプ", "キュート", "クール", "パッション"})
        Me.EventTypeBox.Location = New System.Drawing.Point(70, 18)
        Me.EventTypeBox.Name = "EventTypeBox"
        Me.EventTypeBox.Size = New System.Drawing.Size(90, 20)
        Me.EventTypeBox.TabIndex = 1
        '
        'EventTargetLabel
        '
        Me.EventTargetLabel.Location = New System.Drawing.Point(166, 18)
        Me.EventTargetLabel.Name = "EventTargetLabel"
        Me.EventTargetLabel.Size = New System.Drawing.Size(60, 20)
        Me.EventTargetLabel.TabIndex = 2
        Me.EventTargetLabel.Text = "対象"
        Me.EventTargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EventTargetBox
        '
        Me.EventTargetBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventTargetBox.FormattingEnabled = True
        Me.EventTargetBox.Items.AddRange(New Object() {"", "全アピール", "ボーカル", "ダンス", "ビジュアル", "ライフ"})
        Me.EventTargetBox.Location = New System.Drawing.Point(230, 18)
        Me.EventTargetBox.Name = "EventTargetBox"
        Me.EventTargetBox.Size = New System.Drawing.Size(84, 20)
        Me.EventTargetBox.TabIndex = 3
        '
        'EventGrooveLabel
        '
        Me.EventGrooveLabel.Location = New System.Drawing.Point(6, 44)
        Me.EventGrooveLabel.Name = "EventGrooveLabel"
        Me.EventGrooveLabel.Size = New System.Drawing.Size(60, 20)
        Me.EventGrooveLabel.TabIndex = 4
        Me.EventGrooveLabel.Text = "グルーヴ"
        Me.EventGrooveLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EventGrooveBox
        '
        Me.EventGrooveBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventGrooveBox.FormattingEnabled = True
        Me.EventGrooveBox.Items.AddRange(New Object() {"", "キュート", "クール", "パッション"})
        Me.EventGrooveBox.Location = New System.Drawing.Point(70, 44)
        Me.EventGrooveBox.Name = "EventGrooveBox"
        Me.EventGrooveBox.Size = New System.Drawing.Size(90, 20)
        Me.EventGrooveBox.TabIndex = 5
        '
        'EventEffectLabel
        '
        Me.EventEffectLabel.Location = New System.Drawing.Point(166, 44)
        Me.EventEffectLabel.Name = "EventEffectLabel"
        Me.EventEffectLabel.Size = New System.Drawing.Size(60, 20)
        Me.EventEffectLabel.TabIndex = 6
        Me.EventEffectLabel.Text = "効果(%)"
        Me.EventEffectLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EventEffectUpDown
        '
        Me.EventEffectUpDown.Location = New System.Drawing.Point(230, 45)
        Me.EventEffectUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.EventEffectUpDown.Name = "EventEffectUpDown"
        Me.EventEffectUpDown.Size = New System.Drawing.Size(60, 19)
        Me.EventEffectUpDown.TabIndex = 7
        '
        'CalcButton
        '
        Me.CalcButton.Location = New System.Drawing.Point(1147, 9)
        Me.CalcButton.Name = "CalcButton"
        Me.CalcButton.Size = New System.Drawing.Size(110, 40)
        Me.CalcButton.TabIndex = 4
        Me.CalcButton.Text = "スコア計算"
        Me.CalcButton.UseVisualStyleBackColor = True
        '
        'CoopModeBox
        '
        Me.CoopModeBox.AutoSize = True
        Me.CoopModeBox.Location = New System.Drawing.Point(1147, 60)
        Me.CoopModeBox.Name = "CoopModeBox"
        Me.CoopModeBox.Size = New System.Drawing.Size(85, 16)
        Me.CoopModeBox.TabIndex = 5
        Me.CoopModeBox.Text = "協力ライブ"
        Me.CoopModeBox.UseVisualStyleBackColor = True
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Location = New System.Drawing.Point(1147, 88)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(43, 12)
        Me.VersionLabel.TabIndex = 6
        Me.VersionLabel.Text = "Ver2.32"
        '
        'AppealBox
        '
        Me.AppealBox.Controls.Add(Me.AppealMainCaptionLabel)
        Me.AppealBox.Controls.Add(Me.AppealMainLabel)
        Me.AppealBox.Controls.Add(Me.AppealVocalCaptionLabel)
        Me.AppealBox.Controls.Add(Me.AppealVocalLabel)
        Me.AppealBox.Controls.Add(Me.AppealGuestCaptionLabel)
        Me.AppealBox.Controls.Add(Me.AppealGuestLabel)
        Me.AppealBox.Controls.Add(Me.AppealDanceCaptionLabel)
        Me.AppealBox.Controls.Add(Me.AppealDanceLabel)
        Me.AppealBox.Controls.Add(Me.AppealSupportCaptionLabel)
        Me.AppealBox.Controls.Add(Me.AppealSupportLabel)
        Me.AppealBox.Controls.Add(Me.AppealVisualCaptionLabel)
        Me.AppealBox.Controls.Add(Me.AppealVisualLabel)
        Me.AppealBox.Controls.Add(Me.AppealTotalCaptionLabel)
        Me.AppealBox.Controls.Add(Me.AppealTotalLabel)
        Me.AppealBox.Controls.Add(Me.AppealLifeCaptionLabel)
        Me.AppealBox.Controls.Add(Me.AppealLifeLabel)
        Me.AppealBox.Controls.Add(Me.AppealChangeButton)
        Me.AppealBox.Location = New System.Drawing.Point(3, 118)
        Me.AppealBox.Name = "AppealBox"
        Me.AppealBox.Size = New System.Drawing.Size(260, 114)
        Me.AppealBox.TabIndex = 7
        Me.AppealBox.Text = "アピール値"
        '
        'AppealMainCaptionLabel
        '
        Me.AppealMainCaptionLabel.AutoSize = True
        Me.AppealMainCaptionLabel.Location = New System.Drawing.Point(6, 20)
        Me.AppealMainCaptionLabel.Name = "AppealMainCaptionLabel"
        Me.AppealMainCaptionLabel.Size = New System.Drawing.Size(37, 12)
        Me.AppealMainCaptionLabel.TabIndex = 0
        Me.AppealMainCaptionLabel.Text = "メイン"
        '
        'AppealMainLabel
        '
        Me.AppealMainLabel.AutoSize = True
        Me.AppealMainLabel.Location = New System.Drawing.Point(70, 20)
        Me.AppealMainLabel.Name = "AppealMainLabel"
        Me.AppealMainLabel.Size = New System.Drawing.Size(7, 12)
        Me.AppealMainLabel.TabIndex = 1
        Me.AppealMainLabel.Text = "0"
        '
        'AppealVocalCaptionLabel
        '
        Me.AppealVocalCaptionLabel.AutoSize = True
        Me.AppealVocalCaptionLabel.Location = New System.Drawing.Point(6, 20)
        Me.AppealVocalCaptionLabel.Name = "AppealVocalCaptionLabel"
        Me.AppealVocalCaptionLabel.Size = New System.Drawing.Size(49, 12)
        Me.AppealVocalCaptionLabel.TabIndex = 2
        Me.AppealVocalCaptionLabel.Text = "ボーカル"
        Me.AppealVocalCaptionLabel.Visible = False
        '
        'AppealVocalLabel
        '
        Me.AppealVocalLabel.AutoSize = True
        Me.AppealVocalLabel.Location = New System.Drawing.Point(70, 20)
        Me.AppealVocalLabel.Name = "AppealVocalLabel"
        Me.AppealVocalLabel.Size = New System.Drawing.Size(7, 12)
        Me.AppealVocalLabel.TabIndex = 3
        Me.AppealVocalLabel.Text = "0"
        Me.AppealVocalLabel.Visible = False
        '
        'AppealGuestCaptionLabel
        '
        Me.AppealGuestCaptionLabel.AutoSize = True
        Me.AppealGuestCaptionLabel.Location = New System.Drawing.Point(6, 40)
        Me.AppealGuestCaptionLabel.Name = "AppealGuestCaptionLabel"
        Me.AppealGuestCaptionLabel.Size = New System.Drawing.Size(37, 12)
        Me.AppealGuestCaptionLabel.TabIndex = 4
        Me.AppealGuestCaptionLabel.Text = "ゲスト"
        '
        'AppealGuestLabel
        '
        Me.AppealGuestLabel.AutoSize = True
        Me.AppealGuestLabel.Location = New System.Drawing.Point(70, 40)
        Me.AppealGuestLabel.Name = "AppealGuestLabel"
        Me.AppealGuestLabel.Size = New System.Drawing.Size(7, 12)
        Me.AppealGuestLabel.TabIndex = 5
        Me.AppealGuestLabel.Text = "0"
        '
        'AppealDanceCaptionLabel
        '
        Me.AppealDanceCaptionLabel.AutoSize = True
        Me.AppealDanceCaptionLabel.Location = New System.Drawing.Point(6, 40)
        Me.AppealDanceCaptionLabel.Name = "AppealDanceCaptionLabel"
        Me.AppealDanceCaptionLabel.Size = New System.Drawing.Size(37, 12)
        Me.AppealDanceCaptionLabel.TabIndex = 6
        Me.AppealDanceCaptionLabel.Text = "ダンス"
        Me.AppealDanceCaptionLabel.Visible = False
        '
        'AppealDanceLabel
        '
        Me.AppealDanceLabel.AutoSize = True
        Me.AppealDanceLabel.Location = New System.Drawing.Point(70, 40)
        Me.AppealDanceLabel.Name = "AppealDanceLabel"
        Me.AppealDanceLabel.Size = New System.Drawing.Size(7, 12)
        Me.AppealDanceLabel.TabIndex = 7
        Me.AppealDanceLabel.Text = "0"
        Me.AppealDanceLabel.Visible = False
        '
        'AppealSupportCaptionLabel
        '
        Me.AppealSupportCaptionLabel.AutoSize = True
        Me.AppealSupportCaptionLabel.Location = New System.Drawing.Point(6, 60)
        Me.AppealSupportCaptionLabel.Name = "AppealSupportCaptionLabel"
        Me.AppealSupportCaptionLabel.Size = New System.Drawing.Size(49, 12)
        Me.AppealSupportCaptionLabel.TabIndex = 8
        Me.AppealSupportCaptionLabel.Text = "サポート"
        '
        'AppealSupportLabel
        '
        Me.AppealSupportLabel.AutoSize = True
        Me.AppealSupportLabel.Location = New System.Drawing.Point(70, 60)
        Me.AppealSupportLabel.Name = "AppealSupportLabel"
        Me.AppealSupportLabel.Size = New System.Drawing.Size(7, 12)
        Me.AppealSupportLabel.TabIndex = 9
        Me.AppealSupportLabel.Text = "0"
        '
        'AppealVisualCaptionLabel
        '
        Me.AppealVisualCaptionLabel.AutoSize = True
        Me.AppealVisualCaptionLabel.Location = New System.Drawing.Point(6, 60)
        Me.AppealVisualCaptionLabel.Name = "AppealVisualCaptionLabel"
        Me.AppealVisualCaptionLabel.Size = New System.Drawing.Size(61, 12)
        Me.AppealVisualCaptionLabel.TabIndex = 10
        Me.AppealVisualCaptionLabel.Text = "ビジュアル"
        Me.AppealVisualCaptionLabel.Visible = False
        '
        'AppealVisualLabel
        '
        Me.AppealVisualLabel.AutoSize = True
        Me.AppealVisualLabel.Location = New System.Drawing.Point(70, 60)
        Me.AppealVisualLabel.Name = "AppealVisualLabel"
        Me.AppealVisualLabel.Size = New System.Drawing.Size(7, 12)
        Me.AppealVisualLabel.TabIndex = 11
        Me.AppealVisualLabel.Text = "0"
        Me.AppealVisualLabel.Visible = False
        '
        'AppealTotalCaptionLabel
        '
        Me.AppealTotalCaptionLabel.AutoSize = True
        Me.AppealTotalCaptionLabel.Location = New System.Drawing.Point(140, 20)
        Me.AppealTotalCaptionLabel.Name = "AppealTotalCaptionLabel"
        Me.AppealTotalCaptionLabel.Size = New System.Drawing.Size(25, 12)
        Me.AppealTotalCaptionLabel.TabIndex = 12
        Me.AppealTotalCaptionLabel.Text = "合計"
        '
        'AppealTotalLabel
        '
        Me.AppealTotalLabel.AutoSize = True
        Me.AppealTotalLabel.Location = New System.Drawing.Point(190, 20)
        Me.AppealTotalLabel.Name = "AppealTotalLabel"
        Me.AppealTotalLabel.Size = New System.Drawing.Size(7, 12)
        Me.AppealTotalLabel.TabIndex = 13
        Me.AppealTotalLabel.Text = "0"
        '
        'AppealLifeCaptionLabel
        '
        Me.AppealLifeCaptionLabel.AutoSize = True
        Me.AppealLifeCaptionLabel.Location = New System.Drawing.Point(140, 40)
        Me.AppealLifeCaptionLabel.Name = "AppealLifeCaptionLabel"
        Me.AppealLifeCaptionLabel.Size = New System.Drawing.Size(37, 12)
        Me.AppealLifeCaptionLabel.TabIndex = 14
        Me.AppealLifeCaptionLabel.Text = "ライフ"
        '
        'AppealLifeLabel
        '
        Me.AppealLifeLabel.AutoSize = True
        Me.AppealLifeLabel.Location = New System.Drawing.Point(190, 40)
        Me.AppealLifeLabel.Name = "AppealLifeLabel"
        Me.AppealLifeLabel.Size = New System.Drawing.Size(7, 12)
        Me.AppealLifeLabel.TabIndex = 15
        Me.AppealLifeLabel.Text = "0"
        '
        'AppealChangeButton
        '
        Me.AppealChangeButton.Location = New System.Drawing.Point(140, 80)
        Me.AppealChangeButton.Name = "AppealChangeButton"
        Me.AppealChangeButton.Size = New System.Drawing.Size(110, 23)
        Me.AppealChangeButton.TabIndex = 16
        Me.AppealChangeButton.Text = "表示切替"
        Me.AppealChangeButton.UseVisualStyleBackColor = True
        '
        'SimpleScoreBox
        '
        Me.SimpleScoreBox.Controls.Add(Me.ScoreFullComboCaptionLabel)
        Me.SimpleScoreBox.Controls.Add(Me.ScoreFullComboLabel)
        Me.SimpleScoreBox.Controls.Add(Me.BaseScoreCaptionLabel)
        Me.SimpleScoreBox.Controls.Add(Me.BaseScoreLabel)
        Me.SimpleScoreBox.Controls.Add(Me.ScoreModAbilityCaptionLabel)
        Me.SimpleScoreBox.Controls.Add(Me.ScoreModAbilityLabel)
        Me.SimpleScoreBox.Controls.Add(Me.MusicCoefficientCaptionLabel)
        Me.SimpleScoreBox.Controls.Add(Me.MusicCoefficientLabel)
        Me.SimpleScoreBox.Location = New System.Drawing.Point(269, 118)
        Me.SimpleScoreBox.Name = "SimpleScoreBox"
        Me.SimpleScoreBox.Size = New System.Drawing.Size(180, 114)
        Me.SimpleScoreBox.TabIndex = 8
        Me.SimpleScoreBox.Text = "スコア"
        '
        'ScoreFullComboCaptionLabel
        '
        Me.ScoreFullComboCaptionLabel.AutoSize = True
        Me.ScoreFullComboCaptionLabel.Location = New System.Drawing.Point(6, 20)
        Me.ScoreFullComboCaptionLabel.Name = "ScoreFullComboCaptionLabel"
        Me.ScoreFullComboCaptionLabel.Size = New System.Drawing.Size(61, 12)
        Me.ScoreFullComboCaptionLabel.TabIndex = 0
        Me.ScoreFullComboCaptionLabel.Text = "フルコンボ"
        '
        'ScoreFullComboLabel
        '
        Me.ScoreFullComboLabel.AutoSize = True
        Me.ScoreFullComboLabel.Location = New System.Drawing.Point(90, 20)
        Me.ScoreFullComboLabel.Name = "ScoreFullComboLabel"
        Me.ScoreFullComboLabel.Size = New System.Drawing.Size(7, 12)
        Me.ScoreFullComboLabel.TabIndex = 1
        Me.ScoreFullComboLabel.Text = "0"
        '
        'BaseScoreCaptionLabel
        '
        Me.BaseScoreCaptionLabel.AutoSize = True
        Me.BaseScoreCaptionLabel.Location = New System.Drawing.Point(6, 20)
        Me.BaseScoreCaptionLabel.Name = "BaseScoreCaptionLabel"
        Me.BaseScoreCaptionLabel.Size = New System.Drawing.Size(61, 12)
        Me.BaseScoreCaptionLabel.TabIndex = 2
        Me.BaseScoreCaptionLabel.Text = "基本スコア"
        Me.BaseScoreCaptionLabel.Visible = False
        '
        'BaseScoreLabel
        '
        Me.BaseScoreLabel.AutoSize = True
        Me.BaseScoreLabel.Location = New System.Drawing.Point(90, 20)
        Me.BaseScoreLabel.Name = "BaseScoreLabel"
        Me.BaseScoreLabel.Size = New System.Drawing.Size(7, 12)
        Me.BaseScoreLabel.TabIndex = 3
        Me.BaseScoreLabel.Text = "0"
        Me.BaseScoreLabel.Visible = False
        '
        'ScoreModAbilityCaptionLabel
        '
        Me.ScoreModAbilityCaptionLabel.AutoSize = True
        Me.ScoreModAbilityCaptionLabel.Location = New System.Drawing.Point(6, 40)
        Me.ScoreModAbilityCaptionLabel.Name = "ScoreModAbilityCaptionLabel"
        Me.ScoreModAbilityCaptionLabel.Size = New System.Drawing.Size(49, 12)
        Me.ScoreModAbilityCaptionLabel.TabIndex = 4
        Me.ScoreModAbilityCaptionLabel.Text = "特技適用"
        '
        'ScoreModAbilityLabel
        '
        Me.ScoreModAbilityLabel.AutoSize = True
        Me.ScoreModAbilityLabel.Location = New System.Drawing.Point(90, 40)
        Me.ScoreModAbilityLabel.Name = "ScoreModAbilityLabel"
        Me.ScoreModAbilityLabel.Size = New System.Drawing.Size(7, 12)
        Me.ScoreModAbilityLabel.TabIndex = 5
        Me.ScoreModAbilityLabel.Text = "0"
        '
        'MusicCoefficientCaptionLabel
        '
        Me.MusicCoefficientCaptionLabel.AutoSize = True
        Me.MusicCoefficientCaptionLabel.Location = New System.Drawing.Point(6, 60)
        Me.MusicCoefficientCaptionLabel.Name = "MusicCoefficientCaptionLabel"
        Me.MusicCoefficientCaptionLabel.Size = New System.Drawing.Size(49, 12)
        Me.MusicCoefficientCaptionLabel.TabIndex = 6
        Me.MusicCoefficientCaptionLabel.Text = "楽曲係数"
        '
        'MusicCoefficientLabel
        '
        Me.MusicCoefficientLabel.AutoSize = True
        Me.MusicCoefficientLabel.Location = New System.Drawing.Point(90, 60)
        Me.MusicCoefficientLabel.Name = "MusicCoefficientLabel"
        Me.MusicCoefficientLabel.Size = New System.Drawing.Size(7, 12)
        Me.MusicCoefficientLabel.TabIndex = 7
        Me.MusicCoefficientLabel.Text = "0"
        '
        'DetailScoreBox
        '
        Me.DetailScoreBox.Controls.Add(Me.AverageScoreCaptionLabel)
        Me.DetailScoreBox.Controls.Add(Me.AverageScoreLabel)
        Me.DetailScoreBox.Controls.Add(Me.MaxScoreCaptionLabel)
        Me.DetailScoreBox.Controls.Add(Me.MaxScoreLabel)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceCaptionLabel1)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceLabel1)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceCaptionLabel2)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceLabel2)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceCaptionLabel3)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceLabel3)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceCaptionLabel4)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceLabel4)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceCaptionLabel5)
        Me.DetailScoreBox.Controls.Add(Me.ScoreChanceLabel5)
        Me.DetailScoreBox.Location = New System.Drawing.Point(455, 118)
        Me.DetailScoreBox.Name = "DetailScoreBox"
        Me.DetailScoreBox.Size = New System.Drawing.Size(266, 114)
        Me.DetailScoreBox.TabIndex = 9
        Me.DetailScoreBox.Text = "スコア予測"
        '
        'AverageScoreCaptionLabel
        '
        Me.AverageScoreCaptionLabel.AutoSize = True
        Me.AverageScoreCaptionLabel.Location = New System.Drawing.Point(6, 20)
        Me.AverageScoreCaptionLabel.Name = "AverageScoreCaptionLabel"
        Me.AverageScoreCaptionLabel.Size = New System.Drawing.Size(61, 12)
        Me.AverageScoreCaptionLabel.TabIndex = 0
        Me.AverageScoreCaptionLabel.Text = "平均スコア"
        '
        'AverageScoreLabel
        '
        Me.AverageScoreLabel.AutoSize = True
        Me.AverageScoreLabel.Location = New System.Drawing.Point(80, 20)
        Me.AverageScoreLabel.Name = "AverageScoreLabel"
        Me.AverageScoreLabel.Size = New System.Drawing.Size(7, 12)
        Me.AverageScoreLabel.TabIndex = 1
        Me.AverageScoreLabel.Text = "0"
        '
        'MaxScoreCaptionLabel
        '
        Me.MaxScoreCaptionLabel.AutoSize = True
        Me.MaxScoreCaptionLabel.Location = New System.Drawing.Point(6, 40)
        Me.MaxScoreCaptionLabel.Name = "MaxScoreCaptionLabel"
        Me.MaxScoreCaptionLabel.Size = New System.Drawing.Size(37, 12)
        Me.MaxScoreCaptionLabel.TabIndex = 2
        Me.MaxScoreCaptionLabel.Text = "理論値"
        '
        'MaxScoreLabel
        '
        Me.MaxScoreLabel.AutoSize = True
        Me.MaxScoreLabel.Location = New System.Drawing.Point(80, 40)
        Me.MaxScoreLabel.Name = "MaxScoreLabel"
        Me.MaxScoreLabel.Size = New System.Drawing.Size(7, 12)
        Me.MaxScoreLabel.TabIndex = 3
        Me.MaxScoreLabel.Text = "0"
        '
        'ScoreChanceCaptionLabel1
        '
        Me.ScoreChanceCaptionLabel1.AutoSize = True
        Me.ScoreChanceCaptionLabel1.Location = New System.Drawing.Point(140, 20)
        Me.ScoreChanceCaptionLabel1.Name = "ScoreChanceCaptionLabel1"
        Me.ScoreChanceCaptionLabel1.Size = New System.Drawing.Size(31, 12)
        Me.ScoreChanceCaptionLabel1.TabIndex = 4
        Me.ScoreChanceCaptionLabel1.Text = "確率1"
        '
        'ScoreChanceLabel1
        '
        Me.ScoreChanceLabel1.AutoSize = True
        Me.ScoreChanceLabel1.Location = New System.Drawing.Point(214, 20)
        Me.ScoreChanceLabel1.Name = "ScoreChanceLabel1"
        Me.ScoreChanceLabel1.Size = New System.Drawing.Size(7, 12)
        Me.ScoreChanceLabel1.TabIndex = 5
        Me.ScoreChanceLabel1.Text = "0"
        '
        'ScoreChanceCaptionLabel2
        '
        Me.ScoreChanceCaptionLabel2.AutoSize = True
        Me.ScoreChanceCaptionLabel2.Location = New System.Drawing.Point(140, 38)
        Me.ScoreChanceCaptionLabel2.Name = "ScoreChanceCaptionLabel2"
        Me.ScoreChanceCaptionLabel2.Size = New System.Drawing.Size(31, 12)
        Me.ScoreChanceCaptionLabel2.TabIndex = 6
        Me.ScoreChanceCaptionLabel2.Text = "確率2"
        '
        'ScoreChanceLabel2
        '
        Me.ScoreChanceLabel2.AutoSize = True
        Me.ScoreChanceLabel2.Location = New System.Drawing.Point(214, 38)
        Me.ScoreChanceLabel2.Name = "ScoreChanceLabel2"
        Me.ScoreChanceLabel2.Size = New System.Drawing.Size(7, 12)
        Me.ScoreChanceLabel2.TabIndex = 7
        Me.ScoreChanceLabel2.Text = "0"
        '
        'ScoreChanceCaptionLabel3
        '
        Me.ScoreChanceCaptionLabel3.AutoSize = True
        Me.ScoreChanceCaptionLabel3.Location = New System.Drawing.Point(140, 56)
        Me.ScoreChanceCaptionLabel3.Name = "ScoreChanceCaptionLabel3"
        Me.ScoreChanceCaptionLabel3.Size = New System.Drawing.Size(31, 12)
        Me.ScoreChanceCaptionLabel3.TabIndex = 8
        Me.ScoreChanceCaptionLabel3.Text = "確率3"
        '
        'ScoreChanceLabel3
        '
        Me.ScoreChanceLabel3.AutoSize = True
        Me.ScoreChanceLabel3.Location = New System.Drawing.Point(214, 56)
        Me.ScoreChanceLabel3.Name = "ScoreChanceLabel3"
        Me.ScoreChanceLabel3.Size = New System.Drawing.Size(7, 12)
        Me.ScoreChanceLabel3.TabIndex = 9
        Me.ScoreChanceLabel3.Text = "0"
        '
        'ScoreChanceCaptionLabel4
        '
        Me.ScoreChanceCaptionLabel4.AutoSize = True
        Me.ScoreChanceCaptionLabel4.Location = New System.Drawing.Point(140, 74)
        Me.ScoreChanceCaptionLabel4.Name = "ScoreChanceCaptionLabel4"
        Me.ScoreChanceCaptionLabel4.Size = New System.Drawing.Size(31, 12)
        Me.ScoreChanceCaptionLabel4.TabIndex = 10
        Me.ScoreChanceCaptionLabel4.Text = "確率4"
        '
        'ScoreChanceLabel4
        '
        Me.ScoreChanceLabel4.AutoSize = True
        Me.ScoreChanceLabel4.Location = New System.Drawing.Point(214, 74)
        Me.ScoreChanceLabel4.Name = "ScoreChanceLabel4"
        Me.ScoreChanceLabel4.Size = New System.Drawing.Size(7, 12)
        Me.ScoreChanceLabel4.TabIndex = 11
        Me.ScoreChanceLabel4.Text = "0"
        '
        'ScoreChanceCaptionLabel5
        '
        Me.ScoreChanceCaptionLabel5.AutoSize = True
        Me.ScoreChanceCaptionLabel5.Location = New System.Drawing.Point(140, 92)
        Me.ScoreChanceCaptionLabel5.Name = "ScoreChanceCaptionLabel5"
        Me.ScoreChanceCaptionLabel5.Size = New System.Drawing.Size(31, 12)
        Me.ScoreChanceCaptionLabel5.TabIndex = 12
        Me.ScoreChanceCaptionLabel5.Text = "確率5"
        '
        'ScoreChanceLabel5
        '
        Me.ScoreChanceLabel5.AutoSize = True
        Me.ScoreChanceLabel5.Location = New System.Drawing.Point(214, 92)
        Me.ScoreChanceLabel5.Name = "ScoreChanceLabel5"
        Me.ScoreChanceLabel5.Size = New System.Drawing.Size(7, 12)
        Me.ScoreChanceLabel5.TabIndex = 13
        Me.ScoreChanceLabel5.Text = "0"
        '
        'SetPotentialGroupBox
        '
        Me.SetPotentialGroupBox.Controls.Add(Me.SetPtVoUpDownLabel)
        Me.SetPotentialGroupBox.Controls.Add(Me.SetPtVoUpDown)
        Me.SetPotentialGroupBox.Controls.Add(Me.SetPtDaUpDownLabel)
        Me.SetPotentialGroupBox.Controls.Add(Me.SetPtDaUpDown)
        Me.SetPotentialGroupBox.Controls.Add(Me.SetPtViUpDownLabel)
        Me.SetPotentialGroupBox.Controls.Add(Me.SetPtViUpDown)
        Me.SetPotentialGroupBox.Controls.Add(Me.SetPtLifeUpDownLabel)
        Me.SetPotentialGroupBox.Controls.Add(Me.SetPtLifeUpDown)
        Me.SetPotentialGroupBox.Location = New System.Drawing.Point(721, 118)
        Me.SetPotentialGroupBox.Name = "SetPotentialGroupBox"
        Me.SetPotentialGroupBox.Size = New System.Drawing.Size(130, 114)
        Me.SetPotentialGroupBox.TabIndex = 10
        Me.SetPotentialGroupBox.Text = "ポテンシャル"
        '
        'SetPtVoUpDownLabel
        '
        Me.SetPtVoUpDownLabel.AutoSize = True
        Me.SetPtVoUpDownLabel.Location = New System.Drawing.Point(6, 22)
        Me.SetPtVoUpDownLabel.Name = "SetPtVoUpDownLabel"
        Me.SetPtVoUpDownLabel.Size = New System.Drawing.Size(49, 12)
        Me.SetPtVoUpDownLabel.TabIndex = 0
        Me.SetPtVoUpDownLabel.Text = "ボーカル"
        '
        'SetPtVoUpDown
        '
        Me.SetPtVoUpDown.Location = New System.Drawing.Point(72, 18)
        Me.SetPtVoUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SetPtVoUpDown.Name = "SetPtVoUpDown"
        Me.SetPtVoUpDown.Size = New System.Drawing.Size(50, 19)
        Me.SetPtVoUpDown.TabIndex = 1
        '
        'SetPtDaUpDownLabel
        '
        Me.SetPtDaUpDownLabel.AutoSize = True
        Me.SetPtDaUpDownLabel.Location = New System.Drawing.Point(6, 44)
        Me.SetPtDaUpDownLabel.Name = "SetPtDaUpDownLabel"
        Me.SetPtDaUpDownLabel.Size = New System.Drawing.Size(37, 12)
        Me.SetPtDaUpDownLabel.TabIndex = 2
        Me.SetPtDaUpDownLabel.Text = "ダンス"
        '
        'SetPtDaUpDown
        '
        Me.SetPtDaUpDown.Location = New System.Drawing.Point(72, 40)
        Me.SetPtDaUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SetPtDaUpDown.Name = "SetPtDaUpDown"
        Me.SetPtDaUpDown.Size = New System.Drawing.Size(50, 19)
        Me.SetPtDaUpDown.TabIndex = 3
        '
        'SetPtViUpDownLabel
        '
        Me.SetPtViUpDownLabel.AutoSize = True
        Me.SetPtViUpDownLabel.Location = New System.Drawing.Point(6, 66)
        Me.SetPtViUpDownLabel.Name = "SetPtViUpDownLabel"
        Me.SetPtViUpDownLabel.Size = New System.Drawing.Size(61, 12)
        Me.SetPtViUpDownLabel.TabIndex = 4
        Me.SetPtViUpDownLabel.Text = "ビジュアル"
        '
        'SetPtViUpDown
        '
        Me.SetPtViUpDown.Location = New System.Drawing.Point(72, 62)
        Me.SetPtViUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SetPtViUpDown.Name = "SetPtViUpDown"
        Me.SetPtViUpDown.Size = New System.Drawing.Size(50, 19)
        Me.SetPtViUpDown.TabIndex = 5
        '
        'SetPtLifeUpDownLabel
        '
        Me.SetPtLifeUpDownLabel.AutoSize = True
        Me.SetPtLifeUpDownLabel.Location = New System.Drawing.Point(6, 88)
        Me.SetPtLifeUpDownLabel.Name = "SetPtLifeUpDownLabel"
        Me.SetPtLifeUpDownLabel.Size = New System.Drawing.Size(37, 12)
        Me.SetPtLifeUpDownLabel.TabIndex = 6
        Me.SetPtLifeUpDownLabel.Text = "ライフ"
        '
        'SetPtLifeUpDown
        '
        Me.SetPtLifeUpDown.Location = New System.Drawing.Point(72, 84)
        Me.SetPtLifeUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SetPtLifeUpDown.Name = "SetPtLifeUpDown"
        Me.SetPtLifeUpDown.Size = New System.Drawing.Size(50, 19)
        Me.SetPtLifeUpDown.TabIndex = 7
        '
        'SetAblLvButton
        '
        Me.SetAblLvButton.Location = New System.Drawing.Point(857, 126)
        Me.SetAblLvButton.Name = "SetAblLvButton"
        Me.SetAblLvButton.Size = New System.Drawing.Size(100, 40)
        Me.SetAblLvButton.TabIndex = 11
        Me.SetAblLvButton.Tag = "0"
        Me.SetAblLvButton.Text = "特技Lv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通常"
        Me.SetAblLvButton.UseVisualStyleBackColor = True
        '
        'SetPotentialButton
        '
        Me.SetPotentialButton.Location = New System.Drawing.Point(857, 172)
        Me.SetPotentialButton.Name = "SetPotentialButton"
        Me.SetPotentialButton.Size = New System.Drawing.Size(100, 40)
        Me.SetPotentialButton.TabIndex = 12
        Me.SetPotentialButton.Tag = "0"
        Me.SetPotentialButton.Text = "ポテンシャル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通常"
        Me.SetPotentialButton.UseVisualStyleBackColor = True
        '
        'CaptureButton
        '
        Me.CaptureButton.Location = New System.Drawing.Point(963, 126)
        Me.CaptureButton.Name = "CaptureButton"
        Me.CaptureButton.Size = New System.Drawing.Size(90, 23)
        Me.CaptureButton.TabIndex = 13
        Me.CaptureButton.Text = "画面保存"
        Me.CaptureButton.UseVisualStyleBackColor = True
        '
        'CopyButton
        '
        Me.CopyButton.Location = New System.Drawing.Point(963, 155)
        Me.CopyButton.Name = "CopyButton"
        Me.CopyButton.Size = New System.Drawing.Size(90, 23)
        Me.CopyButton.TabIndex = 14
        Me.CopyButton.Text = "結果コピー"
        Me.CopyButton.UseVisualStyleBackColor = True
        '
        'MemberTab
        '
        Me.MemberTab.Controls.Add(Me.MainTabPage)
        Me.MemberTab.Controls.Add(Me.SupportTabPage)
        Me.MemberTab.Controls.Add(Me.AbilityTabPage)
        Me.MemberTab.Controls.Add(Me.UnitTabPage)
        Me.MemberTab.Controls.Add(Me.AutoFormationTabPage)
        Me.MemberTab.Controls.Add(Me.CaravanTabPage)
        Me.MemberTab.Controls.Add(Me.DataEditTabPage)
        Me.MemberTab.Controls.Add(Me.SkillTrainingTabPage)
        Me.MemberTab.Controls.Add(Me.StatisticsTabPage)
        Me.MemberTab.Controls.Add(Me.BatchCalcTabPage)
        Me.MemberTab.Controls.Add(Me.TabPage1)
        Me.MemberTab.Controls.Add(Me.TabPage9)
        Me.MemberTab.Location = New System.Drawing.Point(3, 240)
        Me.MemberTab.Name = "MemberTab"
        Me.MemberTab.SelectedIndex = 0
        Me.MemberTab.Size = New System.Drawing.Size(640, 515)
        Me.MemberTab.TabIndex = 15
        '
        'MainTabPage
        '
        Me.MainTabPage.Controls.Add(Me.MemberDataGridView)
        Me.MainTabPage.Location = New System.Drawing.Point(4, 22)
        Me.MainTabPage.Name = "MainTabPage"
        Me.MainTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.MainTabPage.Size = New System.Drawing.Size(632, 489)
        Me.MainTabPage.TabIndex = 0
        Me.MainTabPage.Text = "メイン&&ゲスト"
        Me.MainTabPage.UseVisualStyleBackColor = True
        '
        'MemberDataGridView
        '
        Me.MemberDataGridView.AllowDrop = True
        Me.MemberDataGridView.AllowUserToAddRows = False
        Me.MemberDataGridView.AllowUserToDeleteRows = False
        Me.MemberDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MemberDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MemberSetBtn, Me.MemberSearchName, Me.MemberRarity, Me.MemberNickName, Me.MemberIdolName, Me.MemberIdolType, Me.MemberIdolNum, Me.MemberRevTotalApl, Me.MemberRevVo, Me.MemberRevDa, Me.MemberRevVi, Me.MemberRevLife, Me.MemberSklType, Me.MemberSklTgt, Me.MemberSklEff, Me.MemberAblLv, Me.MemberAblInt, Me.MemberAblRate, Me.MemberAblDur, Me.MemberAblTgt, Me.MemberAblEff, Me.MemberBackup1, Me.MemberVo, Me.MemberDa, Me.MemberVi, Me.MemberLife})
        Me.MemberDataGridView.ContextMenuStrip = Me.MainGuestContextMenuStrip
        Me.MemberDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemberDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.MemberDataGridView.MultiSelect = False
        Me.MemberDataGridView.Name = "MemberDataGridView"
        Me.MemberDataGridView.ReadOnly = True
        Me.MemberDataGridView.RowTemplate.Height = 21
        Me.MemberDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MemberDataGridView.Size = New System.Drawing.Size(626, 483)
        Me.MemberDataGridView.TabIndex = 0
        '
        'MemberSetBtn
        '
        Me.MemberSetBtn.HeaderText = "担当"
        Me.MemberSetBtn.Name = "MemberSetBtn"
        Me.MemberSetBtn.ReadOnly = True
        Me.MemberSetBtn.Width = 60
        '
        'MemberSearchName
        '
        Me.MemberSearchName.HeaderText = "検索名"
        Me.MemberSearchName.Name = "MemberSearchName"
        Me.MemberSearchName.ReadOnly = True
        Me.MemberSearchName.Width = 120
        '
        'MemberRarity
        '
        Me.MemberRarity.HeaderText = "レア"
        Me.MemberRarity.Name = "MemberRarity"
        Me.MemberRarity.ReadOnly = True
        Me.MemberRarity.Width = 40
        '
        'MemberNickName
        '
        Me.MemberNickName.HeaderText = "称号"
        Me.MemberNickName.Name = "MemberNickName"
        Me.MemberNickName.ReadOnly = True
        Me.MemberNickName.Width = 100
        '
        'MemberIdolName
        '
        Me.MemberIdolName.HeaderText = "アイドル名"
        Me.MemberIdolName.Name = "MemberIdolName"
        Me.MemberIdolName.ReadOnly = True
        Me.MemberIdolName.Width = 90
        '
        'MemberIdolType
        '
        Me.MemberIdolType.HeaderText = "タイプ"
        Me.MemberIdolType.Name = "MemberIdolType"
        Me.MemberIdolType.ReadOnly = True
        Me.MemberIdolType.Width = 60
        '
        'MemberIdolNum
        '
        Me.MemberIdolNum.HeaderText = "所持数"
        Me.MemberIdolNum.Name = "MemberIdolNum"
        Me.MemberIdolNum.ReadOnly = True
        Me.MemberIdolNum.Width = 50
        '
        'MemberRevTotalApl
        '
        Me.MemberRevTotalApl.HeaderText = "総アピール"
        Me.MemberRevTotalApl.Name = "MemberRevTotalApl"
        Me.MemberRevTotalApl.ReadOnly = True
        Me.MemberRevTotalApl.Width = 70
        '
        'MemberRevVo
        '
        Me.MemberRevVo.HeaderText = "Vo"
        Me.MemberRevVo.Name = "MemberRevVo"
        Me.MemberRevVo.ReadOnly = True
        Me.MemberRevVo.Width = 50
        '
        'MemberRevDa
        '
        Me.MemberRevDa.HeaderText = "Da"
        Me.MemberRevDa.Name = "MemberRevDa"
        Me.MemberRevDa.ReadOnly = True
        Me.MemberRevDa.Width = 50
        '
        'MemberRevVi
        '
        Me.MemberRevVi.HeaderText = "Vi"
        Me.MemberRevVi.Name = "MemberRevVi"
        Me.MemberRevVi.ReadOnly = True
        Me.MemberRevVi.Width = 50
        '
        'MemberRevLife
        '
        Me.MemberRevLife.HeaderText = "ライフ"
        Me.MemberRevLife.Name = "MemberRevLife"
        Me.MemberRevLife.ReadOnly = True
        Me.MemberRevLife.Width = 45
        '
        'MemberSklType
        '
        Me.MemberSklType.HeaderText = "C効果タイプ"
        Me.MemberSklType.Name = "MemberSklType"
        Me.MemberSklType.ReadOnly = True
        Me.MemberSklType.Width = 80
        '
        'MemberSklTgt
        '
        Me.MemberSklTgt.HeaderText = "C効果対象"
        Me.MemberSklTgt.Name = "MemberSklTgt"
        Me.MemberSklTgt.ReadOnly = True
        Me.MemberSklTgt.Width = 70
        '
        'MemberSklEff
        '
        Me.MemberSklEff.HeaderText = "C効果(%)"
        Me.MemberSklEff.Name = "MemberSklEff"
        Me.MemberSklEff.ReadOnly = True
        Me.MemberSklEff.Width = 60
        '
        'MemberAblLv
        '
        Me.MemberAblLv.HeaderText = "特技Lv"
        Me.MemberAblLv.Name = "MemberAblLv"
        Me.MemberAblLv.ReadOnly = True
        Me.MemberAblLv.Width = 50
        '
        'MemberAblInt
        '
        Me.MemberAblInt.HeaderText = "間隔"
        Me.MemberAblInt.Name = "MemberAblInt"
        Me.MemberAblInt.ReadOnly = True
        Me.MemberAblInt.Width = 40
        '
        'MemberAblRate
        '
        Me.MemberAblRate.HeaderText = "確率"
        Me.MemberAblRate.Name = "MemberAblRate"
        Me.MemberAblRate.ReadOnly = True
        Me.MemberAblRate.Width = 60
        '
        'MemberAblDur
        '
        Me.MemberAblDur.HeaderText = "時間"
        Me.MemberAblDur.Name = "MemberAblDur"
        Me.MemberAblDur.ReadOnly = True
        Me.MemberAblDur.Width = 80
        '
        'MemberAblTgt
        '
        Me.MemberAblTgt.HeaderText = "特技"
        Me.MemberAblTgt.Name = "MemberAblTgt"
        Me.MemberAblTgt.ReadOnly = True
        Me.MemberAblTgt.Width = 90
        '
        'MemberAblEff
        '
        Me.MemberAblEff.HeaderText = "効果"
        Me.MemberAblEff.Name = "MemberAblEff"
        Me.MemberAblEff.ReadOnly = True
        Me.MemberAblEff.Width = 45
        '
        'MemberBackup1
        '
        Me.MemberBackup1.HeaderText = "効果2"
        Me.MemberBackup1.Name = "MemberBackup1"
        Me.MemberBackup1.ReadOnly = True
        Me.MemberBackup1.Width = 45
        '
        'MemberVo
        '
        Me.MemberVo.HeaderText = "素Vo"
        Me.MemberVo.Name = "MemberVo"
        Me.MemberVo.ReadOnly = True
        Me.MemberVo.Width = 50
        '
        'MemberDa
        '
        Me.MemberDa.HeaderText = "素Da"
        Me.MemberDa.Name = "MemberDa"
        Me.MemberDa.ReadOnly = True
        Me.MemberDa.Width = 50
        '
        'MemberVi
        '
        Me.MemberVi.HeaderText = "素Vi"
        Me.MemberVi.Name = "MemberVi"
        Me.MemberVi.ReadOnly = True
        Me.MemberVi.Width = 50
        '
        'MemberLife
        '
        Me.MemberLife.HeaderText = "素ライフ"
        Me.MemberLife.Name = "MemberLife"
        Me.MemberLife.ReadOnly = True
        Me.MemberLife.Width = 55
        '
        'SupportTabPage
        '
        Me.SupportTabPage.Controls.Add(Me.SupportDataGridView)
        Me.SupportTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SupportTabPage.Name = "SupportTabPage"
        Me.SupportTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SupportTabPage.Size = New System.Drawing.Size(632, 489)
        Me.SupportTabPage.TabIndex = 1
        Me.SupportTabPage.Text = "サポート"
        Me.SupportTabPage.UseVisualStyleBackColor = True
        '
        'SupportDataGridView
        '
        Me.SupportDataGridView.AllowUserToAddRows = False
        Me.SupportDataGridView.AllowUserToDeleteRows = False
        Me.SupportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SupportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SupportSearchName, Me.SupportRarity, Me.SupportNickName, Me.SupportIdolName, Me.SupportIdolType, Me.SupportTotal, Me.SupportVocal, Me.SupportDance, Me.SupportVisual})
        Me.SupportDataGridView.ContextMenuStrip = Me.SupportContextMenuStrip
        Me.SupportDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SupportDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.SupportDataGridView.MultiSelect = False
        Me.SupportDataGridView.Name = "SupportDataGridView"
        Me.SupportDataGridView.ReadOnly = True
        Me.SupportDataGridView.RowTemplate.Height = 21
        Me.SupportDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SupportDataGridView.Size = New System.Drawing.Size(626, 483)
        Me.SupportDataGridView.TabIndex = 0
        '
        'SupportSearchName
        '
        Me.SupportSearchName.HeaderText = "検索名"
        Me.SupportSearchName.Name = "SupportSearchName"
        Me.SupportSearchName.ReadOnly = True
        Me.SupportSearchName.Width = 120
        '
        'SupportRarity
        '
        Me.SupportRarity.HeaderText = "レア"
        Me.SupportRarity.Name = "SupportRarity"
        Me.SupportRarity.ReadOnly = True
        Me.SupportRarity.Width = 40
        '
        'SupportNickName
        '
        Me.SupportNickName.HeaderText = "称号"
        Me.SupportNickName.Name = "SupportNickName"
        Me.SupportNickName.ReadOnly = True
        Me.SupportNickName.Width = 100
        '
        'SupportIdolName
        '
        Me.SupportIdolName.HeaderText = "アイドル名"
        Me.SupportIdolName.Name = "SupportIdolName"
        Me.SupportIdolName.ReadOnly = True
        Me.SupportIdolName.Width = 90
        '
        'SupportIdolType
        '
        Me.SupportIdolType.HeaderText = "タイプ"
        Me.SupportIdolType.Name = "SupportIdolType"
        Me.SupportIdolType.ReadOnly = True
        Me.SupportIdolType.Width = 60
        '
        'SupportTotal
        '
        Me.SupportTotal.HeaderText = "アピール"
        Me.SupportTotal.Name = "SupportTotal"
        Me.SupportTotal.ReadOnly = True
        Me.SupportTotal.Width = 60
        '
        'SupportVocal
        '
        Me.SupportVocal.HeaderText = "Vo"
        Me.SupportVocal.Name = "SupportVocal"
        Me.SupportVocal.ReadOnly = True
        Me.SupportVocal.Width = 50
        '
        'SupportDance
        '
        Me.SupportDance.HeaderText = "Da"
        Me.SupportDance.Name = "SupportDance"
        Me.SupportDance.ReadOnly = True
        Me.SupportDance.Width = 50
        '
        'SupportVisual
        '
        Me.SupportVisual.HeaderText = "Vi"
        Me.SupportVisual.Name = "SupportVisual"
        Me.SupportVisual.ReadOnly = True
        Me.SupportVisual.Width = 50
        '
        'IdolListTab
        '
        Me.IdolListTab.Controls.Add(Me.IdolListTabPage)
        Me.IdolListTab.Controls.Add(Me.PotentialTabPage)
        Me.IdolListTab.Controls.Add(Me.ProfileTabPage)
        Me.IdolListTab.Controls.Add(Me.MusicListTabPage)
        Me.IdolListTab.Controls.Add(Me.TSupportTabPage)
        Me.IdolListTab.Location = New System.Drawing.Point(647, 240)
        Me.IdolListTab.Name = "IdolListTab"
        Me.IdolListTab.SelectedIndex = 0
        Me.IdolListTab.Size = New System.Drawing.Size(614, 515)
        Me.IdolListTab.TabIndex = 16
        '
        'IdolListView
        '
        Me.IdolListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.BirthName, Me.Birthday})
        Me.IdolListView.HideSelection = False
        Me.IdolListView.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9})
        Me.IdolListView.Location = New System.Drawing.Point(1160, 126)
        Me.IdolListView.Name = "IdolListView"
        Me.IdolListView.Size = New System.Drawing.Size(100, 30)
        Me.IdolListView.TabIndex = 17
        Me.IdolListView.UseCompatibleStateImageBehavior = False
        Me.IdolListView.View = System.Windows.Forms.View.Details
        Me.IdolListView.Visible = False
        '
        'BirthName
        '
        Me.BirthName.Name = "BirthName"
        Me.BirthName.Text = "名前"
        '
        'Birthday
        '
        Me.Birthday.Name = "Birthday"
        Me.Birthday.Text = "誕生日"
        '
        'NotesListView
        '
        Me.NotesListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.NotesListView.HideSelection = False
        Me.NotesListView.Location = New System.Drawing.Point(1160, 160)
        Me.NotesListView.Name = "NotesListView"
        Me.NotesListView.Size = New System.Drawing.Size(100, 30)
        Me.NotesListView.TabIndex = 18
        Me.NotesListView.UseCompatibleStateImageBehavior = False
        Me.NotesListView.View = System.Windows.Forms.View.Details
        Me.NotesListView.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Name = "ColumnHeader1"
        Me.ColumnHeader1.Text = "曲名_難易度"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Name = "ColumnHeader2"
        Me.ColumnHeader2.Text = "ノーツ"
        '
        'TempNotesListView
        '
        Me.TempNotesListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.TempNotesListView.HideSelection = False
        Me.TempNotesListView.Location = New System.Drawing.Point(1160, 194)
        Me.TempNotesListView.Name = "TempNotesListView"
        Me.TempNotesListView.Size = New System.Drawing.Size(100, 30)
        Me.TempNotesListView.TabIndex = 19
        Me.TempNotesListView.UseCompatibleStateImageBehavior = False
        Me.TempNotesListView.View = System.Windows.Forms.View.Details
        Me.TempNotesListView.Visible = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Name = "ColumnHeader3"
        Me.ColumnHeader3.Text = "曲名_難易度"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Name = "ColumnHeader4"
        Me.ColumnHeader4.Text = "ノーツ"
        '
        'IdolListTabPage
        '
        Me.IdolListTabPage.Controls.Add(Me.IdolDataGridView)
        Me.IdolListTabPage.Controls.Add(Me.IdolListHeadToolStrip)
        Me.IdolListTabPage.Location = New System.Drawing.Point(4, 22)
        Me.IdolListTabPage.Name = "IdolListTabPage"
        Me.IdolListTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.IdolListTabPage.Size = New System.Drawing.Size(606, 489)
        Me.IdolListTabPage.TabIndex = 0
        Me.IdolListTabPage.Text = "アイドル一覧"
        Me.IdolListTabPage.UseVisualStyleBackColor = True
        '
        'IdolListHeadToolStrip
        '
        Me.IdolListHeadToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RaritySelectLabel, Me.RaritySelect, Me.TypeSelectLabel, Me.TypeSelect, Me.CenterSelectLabel, Me.CenterSelect, Me.AbilitySelectLabel, Me.AbilitySelect, Me.OtherSelectLabel, Me.OtherSelect, Me.SearchSelectLabel, Me.SearchSelect, Me.SettingDropDownButton})
        Me.IdolListHeadToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.IdolListHeadToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.IdolListHeadToolStrip.Name = "IdolListHeadToolStrip"
        Me.IdolListHeadToolStrip.Size = New System.Drawing.Size(600, 50)
        Me.IdolListHeadToolStrip.TabIndex = 0
        Me.IdolListHeadToolStrip.Text = "IdolListHeadToolStrip"
        '
        'RaritySelectLabel
        '
        Me.RaritySelectLabel.Name = "RaritySelectLabel"
        Me.RaritySelectLabel.Size = New System.Drawing.Size(40, 22)
        Me.RaritySelectLabel.Text = "レア度"
        '
        'RaritySelect
        '
        Me.RaritySelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RaritySelect.Items.AddRange(New Object() {"全て", "SSRのみ", "SR以上", "SRのみ", "R以上", "Rのみ", "Nのみ"})
        Me.RaritySelect.Name = "RaritySelect"
        Me.RaritySelect.Size = New System.Drawing.Size(70, 23)
        '
        'TypeSelectLabel
        '
        Me.TypeSelectLabel.Name = "TypeSelectLabel"
        Me.TypeSelectLabel.Size = New System.Drawing.Size(28, 22)
        Me.TypeSelectLabel.Text = "属性"
        '
        'TypeSelect
        '
        Me.TypeSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeSelect.Items.AddRange(New Object() {"全て", "キュート", "クール", "パッション"})
        Me.TypeSelect.Name = "TypeSelect"
        Me.TypeSelect.Size = New System.Drawing.Size(80, 23)
        '
        'CenterSelectLabel
        '
        Me.CenterSelectLabel.Name = "CenterSelectLabel"
        Me.CenterSelectLabel.Size = New System.Drawing.Size(76, 22)
        Me.CenterSelectLabel.Text = "センター効果"
        '
        'CenterSelect
        '
        Me.CenterSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CenterSelect.Items.AddRange(New Object() {"全て", "アピール系全て", "全アピール", "ボーカル", "ダンス", "ビジュアル", "特技発動率", "ライフ"})
        Me.CenterSelect.Name = "CenterSelect"
        Me.CenterSelect.Size = New System.Drawing.Size(100, 23)
        '
        'AbilitySelectLabel
        '
        Me.AbilitySelectLabel.Name = "AbilitySelectLabel"
        Me.AbilitySelectLabel.Size = New System.Drawing.Size(28, 22)
        Me.AbilitySelectLabel.Text = "特技"
        '
        'AbilitySelect
        '
        Me.AbilitySelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AbilitySelect.DropDownWidth = 140
        Me.AbilitySelect.Items.AddRange(New Object() {"全て", "スコアアップ", "コンボボーナス", "オーバーロード", "判定強化", "コンボ継続", "ライフ回復", "ダメージガード", "フォーカス", "オールラウンド", "スキルブースト", "コンセントレーション"})
        Me.AbilitySelect.Name = "AbilitySelect"
        Me.AbilitySelect.Size = New System.Drawing.Size(110, 23)
        '
        'OtherSelectLabel
        '
        Me.OtherSelectLabel.Name = "OtherSelectLabel"
        Me.OtherSelectLabel.Size = New System.Drawing.Size(28, 22)
        Me.OtherSelectLabel.Text = "所属"
        '
        'OtherSelect
        '
        Me.OtherSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OtherSelect.Items.AddRange(New Object() {"全て", "所属", "未所属", "手動追加"})
        Me.OtherSelect.Name = "OtherSelect"
        Me.OtherSelect.Size = New System.Drawing.Size(75, 23)
        '
        'SearchSelectLabel
        '
        Me.SearchSelectLabel.Name = "SearchSelectLabel"
        Me.SearchSelectLabel.Size = New System.Drawing.Size(28, 22)
        Me.SearchSelectLabel.Text = "検索"
        '
        'SearchSelect
        '
        Me.SearchSelect.Items.AddRange(New Object() {"全て", "あ行", "か行", "さ行", "た行", "な行", "は行", "ま行", "や行", "ら行", "わ行"})
        Me.SearchSelect.Name = "SearchSelect"
        Me.SearchSelect.Size = New System.Drawing.Size(75, 23)
        '
        'SettingDropDownButton
        '
        Me.SettingDropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SettingDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrawSettingMenu, Me.NameSettingMenu})
        Me.SettingDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SettingDropDownButton.Name = "SettingDropDownButton"
        Me.SettingDropDownButton.Size = New System.Drawing.Size(44, 22)
        Me.SettingDropDownButton.Text = "設定"
        '
        'DrawSettingMenu
        '
        Me.DrawSettingMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrawNormal, Me.DrawLight})
        Me.DrawSettingMenu.Name = "DrawSettingMenu"
        Me.DrawSettingMenu.Size = New System.Drawing.Size(152, 22)
        Me.DrawSettingMenu.Text = "一覧の色分け"
        '
        'DrawNormal
        '
        Me.DrawNormal.Checked = True
        Me.DrawNormal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DrawNormal.Name = "DrawNormal"
        Me.DrawNormal.Size = New System.Drawing.Size(152, 22)
        Me.DrawNormal.Text = "色分けする"
        '
        'DrawLight
        '
        Me.DrawLight.Name = "DrawLight"
        Me.DrawLight.Size = New System.Drawing.Size(152, 22)
        Me.DrawLight.Text = "色分けしない(軽量)"
        '
        'NameSettingMenu
        '
        Me.NameSettingMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NameNormal, Me.NameKana, Me.NameBoth})
        Me.NameSettingMenu.Name = "NameSettingMenu"
        Me.NameSettingMenu.Size = New System.Drawing.Size(152, 22)
        Me.NameSettingMenu.Text = "名前の表示"
        '
        'NameNormal
        '
        Me.NameNormal.Checked = True
        Me.NameNormal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NameNormal.Name = "NameNormal"
        Me.NameNormal.Size = New System.Drawing.Size(152, 22)
        Me.NameNormal.Text = "名前"
        '
        'NameKana
        '
        Me.NameKana.Name = "NameKana"
        Me.NameKana.Size = New System.Drawing.Size(152, 22)
        Me.NameKana.Text = "かな"
        '
        'NameBoth
        '
        Me.NameBoth.Name = "NameBoth"
        Me.NameBoth.Size = New System.Drawing.Size(152, 22)
        Me.NameBoth.Text = "名前とかな"
        '
        'IdolDataGridView
        '
        Me.IdolDataGridView.AllowUserToAddRows = False
        Me.IdolDataGridView.AllowUserToDeleteRows = False
        Me.IdolDataGridView.AutoGenerateColumns = False
        Me.IdolDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IdolDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Dummy1, Me.Dummy2, Me.SearchName, Me.Rarity, Me.NickName, Me.IdolName, Me.Backup3, Me.IdolType, Me.IdolNum, Me.AblLv, Me.RevTotalApl, Me.RevVo, Me.RevDa, Me.RevVi, Me.RevLife, Me.SklType, Me.SklTgt, Me.SklEff, Me.AblInt, Me.AblRate, Me.AblDur, Me.AblTgt, Me.AblEff, Me.TotalApl, Me.Vo, Me.Da, Me.Vi, Me.Life, Me.Voice, Me.SoloVer, Me.Special, Me.SupTotalApl, Me.SupVo, Me.SupDa, Me.SupVi, Me.Backup1, Me.SupVoGr, Me.SupDaGr, Me.SupViGr})
        Me.IdolDataGridView.ContextMenuStrip = Me.MemberSetContextMenuStrip
        Me.IdolDataGridView.DataSource = Me.IdolListBindingSource
        Me.IdolDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IdolDataGridView.Location = New System.Drawing.Point(3, 53)
        Me.IdolDataGridView.MultiSelect = False
        Me.IdolDataGridView.Name = "IdolDataGridView"
        Me.IdolDataGridView.RowTemplate.Height = 21
        Me.IdolDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IdolDataGridView.Size = New System.Drawing.Size(600, 433)
        Me.IdolDataGridView.TabIndex = 1
        '
        'Dummy1
        '
        Me.Dummy1.HeaderText = ""
        Me.Dummy1.Name = "Dummy1"
        Me.Dummy1.Width = 24
        '
        'Dummy2
        '
        Me.Dummy2.HeaderText = ""
        Me.Dummy2.Name = "Dummy2"
        Me.Dummy2.Text = "指名"
        Me.Dummy2.UseColumnTextForButtonValue = True
        Me.Dummy2.Width = 40
        '
        'SearchName
        '
        Me.SearchName.DataPropertyName = "SearchName"
        Me.SearchName.HeaderText = "検索名"
        Me.SearchName.Name = "SearchName"
        Me.SearchName.Width = 120
        '
        'Rarity
        '
        Me.Rarity.DataPropertyName = "Rarity"
        Me.Rarity.HeaderText = "レア度"
        Me.Rarity.Name = "Rarity"
        Me.Rarity.Width = 45
        '
        'NickName
        '
        Me.NickName.DataPropertyName = "NickName"
        Me.NickName.HeaderText = "カード名"
        Me.NickName.Name = "NickName"
        Me.NickName.Width = 110
        '
        'IdolName
        '
        Me.IdolName.DataPropertyName = "IdolName"
        Me.IdolName.HeaderText = "アイドル名"
        Me.IdolName.Name = "IdolName"
        Me.IdolName.Width = 90
        '
        'Backup3
        '
        Me.Backup3.DataPropertyName = "Backup3"
        Me.Backup3.HeaderText = "かな"
        Me.Backup3.Name = "Backup3"
        Me.Backup3.Visible = False
        Me.Backup3.Width = 90
        '
        'IdolType
        '
        Me.IdolType.DataPropertyName = "IdolType"
        Me.IdolType.HeaderText = "属性"
        Me.IdolType.Name = "IdolType"
        Me.IdolType.Width = 60
        '
        'IdolNum
        '
        Me.IdolNum.DataPropertyName = "IdolNum"
        Me.IdolNum.HeaderText = "所持数"
        Me.IdolNum.Name = "IdolNum"
        Me.IdolNum.Width = 50
        '
        'AblLv
        '
        Me.AblLv.DataPropertyName = "AblLv"
        Me.AblLv.HeaderText = "特技Lv"
        Me.AblLv.Name = "AblLv"
        Me.AblLv.Width = 50
        '
        'RevTotalApl
        '
        Me.RevTotalApl.DataPropertyName = "RevTotalApl"
        Me.RevTotalApl.HeaderText = "補正総合"
        Me.RevTotalApl.Name = "RevTotalApl"
        Me.RevTotalApl.Width = 60
        '
        'RevVo
        '
        Me.RevVo.DataPropertyName = "RevVo"
        Me.RevVo.HeaderText = "補正Vo"
        Me.RevVo.Name = "RevVo"
        Me.RevVo.Width = 55
        '
        'RevDa
        '
        Me.RevDa.DataPropertyName = "RevDa"
        Me.RevDa.HeaderText = "補正Da"
        Me.RevDa.Name = "RevDa"
        Me.RevDa.Width = 55
        '
        'RevVi
        '
        Me.RevVi.DataPropertyName = "RevVi"
        Me.RevVi.HeaderText = "補正Vi"
        Me.RevVi.Name = "RevVi"
        Me.RevVi.Width = 55
        '
        'RevLife
        '
        Me.RevLife.DataPropertyName = "RevLife"
        Me.RevLife.HeaderText = "補正ライフ"
        Me.RevLife.Name = "RevLife"
        Me.RevLife.Width = 55
        '
        'SklType
        '
        Me.SklType.DataPropertyName = "SklType"
        Me.SklType.HeaderText = "C効果属性"
        Me.SklType.Name = "SklType"
        Me.SklType.Width = 70
        '
        'SklTgt
        '
        Me.SklTgt.DataPropertyName = "SklTgt"
        Me.SklTgt.HeaderText = "C効果対象"
        Me.SklTgt.Name = "SklTgt"
        Me.SklTgt.Width = 70
        '
        'SklEff
        '
        Me.SklEff.DataPropertyName = "SklEff"
        Me.SklEff.HeaderText = "C効果値"
        Me.SklEff.Name = "SklEff"
        Me.SklEff.Width = 55
        '
        'AblInt
        '
        Me.AblInt.DataPropertyName = "AblInt"
        Me.AblInt.HeaderText = "特技間隔"
        Me.AblInt.Name = "AblInt"
        Me.AblInt.Width = 55
        '
        'AblRate
        '
        Me.AblRate.DataPropertyName = "AblRate"
        Me.AblRate.HeaderText = "特技確率"
        Me.AblRate.Name = "AblRate"
        Me.AblRate.Width = 60
        '
        'AblDur
        '
        Me.AblDur.DataPropertyName = "AblDur"
        Me.AblDur.HeaderText = "特技時間"
        Me.AblDur.Name = "AblDur"
        Me.AblDur.Width = 75
        '
        'AblTgt
        '
        Me.AblTgt.DataPropertyName = "AblTgt"
        Me.AblTgt.HeaderText = "特技"
        Me.AblTgt.Name = "AblTgt"
        Me.AblTgt.Width = 90
        '
        'AblEff
        '
        Me.AblEff.DataPropertyName = "AblEff"
        Me.AblEff.HeaderText = "特技効果"
        Me.AblEff.Name = "AblEff"
        Me.AblEff.Width = 55
        '
        'TotalApl
        '
        Me.TotalApl.DataPropertyName = "TotalApl"
        Me.TotalApl.HeaderText = "総アピール"
        Me.TotalApl.Name = "TotalApl"
        Me.TotalApl.Width = 60
        '
        'Vo
        '
        Me.Vo.DataPropertyName = "Vo"
        Me.Vo.HeaderText = "Vo"
        Me.Vo.Name = "Vo"
        Me.Vo.Width = 50
        '
        'Da
        '
        Me.Da.DataPropertyName = "Da"
        Me.Da.HeaderText = "Da"
        Me.Da.Name = "Da"
        Me.Da.Width = 50
        '
        'Vi
        '
        Me.Vi.DataPropertyName = "Vi"
        Me.Vi.HeaderText = "Vi"
        Me.Vi.Name = "Vi"
        Me.Vi.Width = 50
        '
        'Life
        '
        Me.Life.DataPropertyName = "Life"
        Me.Life.HeaderText = "ライフ"
        Me.Life.Name = "Life"
        Me.Life.Width = 45
        '
        'Voice
        '
        Me.Voice.DataPropertyName = "Voice"
        Me.Voice.HeaderText = "ボイス"
        Me.Voice.Name = "Voice"
        Me.Voice.Width = 45
        '
        'SoloVer
        '
        Me.SoloVer.DataPropertyName = "SoloVer"
        Me.SoloVer.HeaderText = "ソロ曲"
        Me.SoloVer.Name = "SoloVer"
        Me.SoloVer.Width = 45
        '
        'Special
        '
        Me.Special.DataPropertyName = "Special"
        Me.Special.HeaderText = "入手"
        Me.Special.Name = "Special"
        Me.Special.Width = 55
        '
        'SupTotalApl
        '
        Me.SupTotalApl.DataPropertyName = "SupTotalApl"
        Me.SupTotalApl.HeaderText = "サポ総合"
        Me.SupTotalApl.Name = "SupTotalApl"
        Me.SupTotalApl.Width = 60
        '
        'SupVo
        '
        Me.SupVo.DataPropertyName = "SupVo"
        Me.SupVo.HeaderText = "サポVo"
        Me.SupVo.Name = "SupVo"
        Me.SupVo.Width = 55
        '
        'SupDa
        '
        Me.SupDa.DataPropertyName = "SupDa"
        Me.SupDa.HeaderText = "サポDa"
        Me.SupDa.Name = "SupDa"
        Me.SupDa.Width = 55
        '
        'SupVi
        '
        Me.SupVi.DataPropertyName = "SupVi"
        Me.SupVi.HeaderText = "サポVi"
        Me.SupVi.Name = "SupVi"
        Me.SupVi.Width = 55
        '
        'Backup1
        '
        Me.Backup1.DataPropertyName = "Backup1"
        Me.Backup1.HeaderText = "特技効果2"
        Me.Backup1.Name = "Backup1"
        Me.Backup1.Width = 60
        '
        'SupVoGr
        '
        Me.SupVoGr.DataPropertyName = "SupVoGr"
        Me.SupVoGr.HeaderText = "ゲスト時Vo"
        Me.SupVoGr.Name = "SupVoGr"
        Me.SupVoGr.Width = 65
        '
        'SupDaGr
        '
        Me.SupDaGr.DataPropertyName = "SupDaGr"
        Me.SupDaGr.HeaderText = "ゲスト時Da"
        Me.SupDaGr.Name = "SupDaGr"
        Me.SupDaGr.Width = 65
        '
        'SupViGr
        '
        Me.SupViGr.DataPropertyName = "SupViGr"
        Me.SupViGr.HeaderText = "ゲスト時Vi"
        Me.SupViGr.Name = "SupViGr"
        Me.SupViGr.Width = 65
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'PotentialTabPage
        '
        Me.PotentialTabPage.Controls.Add(Me.PotentialDataGridView)
        Me.PotentialTabPage.Controls.Add(Me.ToolStrip2)
        Me.PotentialTabPage.Location = New System.Drawing.Point(4, 22)
        Me.PotentialTabPage.Name = "PotentialTabPage"
        Me.PotentialTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.PotentialTabPage.Size = New System.Drawing.Size(606, 489)
        Me.PotentialTabPage.TabIndex = 1
        Me.PotentialTabPage.Text = "ポテンシャル"
        Me.PotentialTabPage.UseVisualStyleBackColor = True
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PtTypeSelectCaptionLabel, Me.PtTypeSelect, Me.ToolStripLabel11, Me.PtAllocateSelect, Me.PtViewSelectCaptionLabel, Me.PtViewSelect, Me.GuestVoPtLabel, Me.GuestVoPtBox, Me.GuestDaPtLabel, Me.GuestDaPtBox, Me.GuestViPtLabel, Me.GuestViPtBox, Me.GuestLifePtLabel, Me.GuestLifePtBox})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(600, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'PtTypeSelectCaptionLabel
        '
        Me.PtTypeSelectCaptionLabel.Name = "PtTypeSelectCaptionLabel"
        Me.PtTypeSelectCaptionLabel.Size = New System.Drawing.Size(28, 22)
        Me.PtTypeSelectCaptionLabel.Text = "属性"
        '
        'PtTypeSelect
        '
        Me.PtTypeSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PtTypeSelect.Items.AddRange(New Object() {"全て", "キュート", "クール", "パッション"})
        Me.PtTypeSelect.Name = "PtTypeSelect"
        Me.PtTypeSelect.Size = New System.Drawing.Size(75, 23)
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(28, 22)
        Me.ToolStripLabel11.Text = "配分"
        '
        'PtAllocateSelect
        '
        Me.PtAllocateSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PtAllocateSelect.Items.AddRange(New Object() {"全て", "合計1以上", "Vo1以上", "Da1以上", "Vi1以上", "Life1以上", "Vo10", "Da10", "Vi10", "Life10"})
        Me.PtAllocateSelect.Name = "PtAllocateSelect"
        Me.PtAllocateSelect.Size = New System.Drawing.Size(75, 23)
        '
        'PtViewSelectCaptionLabel
        '
        Me.PtViewSelectCaptionLabel.Name = "PtViewSelectCaptionLabel"
        Me.PtViewSelectCaptionLabel.Size = New System.Drawing.Size(28, 22)
        Me.PtViewSelectCaptionLabel.Text = "検索"
        '
        'PtViewSelect
        '
        Me.PtViewSelect.Items.AddRange(New Object() {"全て", "あ行", "か行", "さ行", "た行", "な行", "は行", "ま行", "や行", "ら行", "わ行"})
        Me.PtViewSelect.Name = "PtViewSelect"
        Me.PtViewSelect.Size = New System.Drawing.Size(70, 23)
        '
        'GuestVoPtLabel
        '
        Me.GuestVoPtLabel.Name = "GuestVoPtLabel"
        Me.GuestVoPtLabel.Size = New System.Drawing.Size(54, 22)
        Me.GuestVoPtLabel.Text = "ゲストVo"
        '
        'GuestVoPtBox
        '
        Me.GuestVoPtBox.Name = "GuestVoPtBox"
        Me.GuestVoPtBox.Size = New System.Drawing.Size(25, 23)
        Me.GuestVoPtBox.Text = "0"
        '
        'GuestDaPtLabel
        '
        Me.GuestDaPtLabel.Name = "GuestDaPtLabel"
        Me.GuestDaPtLabel.Size = New System.Drawing.Size(18, 22)
        Me.GuestDaPtLabel.Text = "Da"
        '
        'GuestDaPtBox
        '
        Me.GuestDaPtBox.Name = "GuestDaPtBox"
        Me.GuestDaPtBox.Size = New System.Drawing.Size(25, 23)
        Me.GuestDaPtBox.Text = "0"
        '
        'GuestViPtLabel
        '
        Me.GuestViPtLabel.Name = "GuestViPtLabel"
        Me.GuestViPtLabel.Size = New System.Drawing.Size(18, 22)
        Me.GuestViPtLabel.Text = "Vi"
        '
        'GuestViPtBox
        '
        Me.GuestViPtBox.Name = "GuestViPtBox"
        Me.GuestViPtBox.Size = New System.Drawing.Size(25, 23)
        Me.GuestViPtBox.Text = "0"
        '
        'GuestLifePtLabel
        '
        Me.GuestLifePtLabel.Name = "GuestLifePtLabel"
        Me.GuestLifePtLabel.Size = New System.Drawing.Size(32, 22)
        Me.GuestLifePtLabel.Text = "Life"
        '
        'GuestLifePtBox
        '
        Me.GuestLifePtBox.Name = "GuestLifePtBox"
        Me.GuestLifePtBox.Size = New System.Drawing.Size(25, 23)
        Me.GuestLifePtBox.Text = "0"
        '
        'PotentialDataGridView
        '
        Me.PotentialDataGridView.AllowUserToAddRows = False
        Me.PotentialDataGridView.AllowUserToDeleteRows = False
        Me.PotentialDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PotentialDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PtIdolName, Me.PtDummy1, Me.PtDummy2, Me.PtIdolKana, Me.PtIdolType, Me.PtTotal, Me.PtVocal, Me.PtDance, Me.PtVisual, Me.PtLife, Me.PtBackUp1, Me.PtBackUp2, Me.PtBackUp3, Me.PtBackUp4, Me.PtBackUp5DataGridViewTextBoxColumn})
        Me.PotentialDataGridView.DataSource = Me.IdolPotentialBindingSource
        Me.PotentialDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PotentialDataGridView.Location = New System.Drawing.Point(3, 28)
        Me.PotentialDataGridView.Name = "PotentialDataGridView"
        Me.PotentialDataGridView.RowTemplate.Height = 21
        Me.PotentialDataGridView.Size = New System.Drawing.Size(600, 458)
        Me.PotentialDataGridView.TabIndex = 1
        '
        'PtIdolName
        '
        Me.PtIdolName.DataPropertyName = "PtIdolName"
        Me.PtIdolName.HeaderText = "アイドル名"
        Me.PtIdolName.Name = "PtIdolName"
        Me.PtIdolName.Width = 90
        '
        'PtDummy1
        '
        Me.PtDummy1.DataPropertyName = "PtDummy1"
        Me.PtDummy1.HeaderText = "PtDummy1"
        Me.PtDummy1.Name = "PtDummy1"
        Me.PtDummy1.Visible = False
        Me.PtDummy1.Width = 60
        '
        'PtDummy2
        '
        Me.PtDummy2.DataPropertyName = "PtDummy2"
        Me.PtDummy2.HeaderText = "PtDummy2"
        Me.PtDummy2.Name = "PtDummy2"
        Me.PtDummy2.Visible = False
        Me.PtDummy2.Width = 60
        '
        'PtIdolKana
        '
        Me.PtIdolKana.DataPropertyName = "PtIdolKana"
        Me.PtIdolKana.HeaderText = "かな"
        Me.PtIdolKana.Name = "PtIdolKana"
        Me.PtIdolKana.Width = 90
        '
        'PtIdolType
        '
        Me.PtIdolType.DataPropertyName = "PtIdolType"
        Me.PtIdolType.HeaderText = "属性"
        Me.PtIdolType.Name = "PtIdolType"
        Me.PtIdolType.Width = 60
        '
        'PtTotal
        '
        Me.PtTotal.DataPropertyName = "PtTotal"
        Me.PtTotal.HeaderText = "合計"
        Me.PtTotal.Name = "PtTotal"
        Me.PtTotal.Width = 45
        '
        'PtVocal
        '
        Me.PtVocal.DataPropertyName = "PtVocal"
        Me.PtVocal.HeaderText = "Vo"
        Me.PtVocal.Name = "PtVocal"
        Me.PtVocal.Width = 40
        '
        'PtDance
        '
        Me.PtDance.DataPropertyName = "PtDance"
        Me.PtDance.HeaderText = "Da"
        Me.PtDance.Name = "PtDance"
        Me.PtDance.Width = 40
        '
        'PtVisual
        '
        Me.PtVisual.DataPropertyName = "PtVisual"
        Me.PtVisual.HeaderText = "Vi"
        Me.PtVisual.Name = "PtVisual"
        Me.PtVisual.Width = 40
        '
        'PtLife
        '
        Me.PtLife.DataPropertyName = "PtLife"
        Me.PtLife.HeaderText = "ライフ"
        Me.PtLife.Name = "PtLife"
        Me.PtLife.Width = 45
        '
        'PtBackUp1
        '
        Me.PtBackUp1.DataPropertyName = "PtBackUp1"
        Me.PtBackUp1.HeaderText = "予備1"
        Me.PtBackUp1.Name = "PtBackUp1"
        Me.PtBackUp1.Width = 45
        '
        'PtBackUp2
        '
        Me.PtBackUp2.DataPropertyName = "PtBackUp2"
        Me.PtBackUp2.HeaderText = "予備2"
        Me.PtBackUp2.Name = "PtBackUp2"
        Me.PtBackUp2.Width = 45
        '
        'PtBackUp3
        '
        Me.PtBackUp3.DataPropertyName = "PtBackUp3"
        Me.PtBackUp3.HeaderText = "予備3"
        Me.PtBackUp3.Name = "PtBackUp3"
        Me.PtBackUp3.Width = 45
        '
        'PtBackUp4
        '
        Me.PtBackUp4.DataPropertyName = "PtBackUp4"
        Me.PtBackUp4.HeaderText = "予備4"
        Me.PtBackUp4.Name = "PtBackUp4"
        Me.PtBackUp4.Width = 45
        '
        'PtBackUp5DataGridViewTextBoxColumn
        '
        Me.PtBackUp5DataGridViewTextBoxColumn.DataPropertyName = "PtBackUp5"
        Me.PtBackUp5DataGridViewTextBoxColumn.HeaderText = "予備5"
        Me.PtBackUp5DataGridViewTextBoxColumn.Name = "PtBackUp5DataGridViewTextBoxColumn"
        Me.PtBackUp5DataGridViewTextBoxColumn.Width = 45
        '
        'MemberSetContextMenuStrip
        '
        Me.MemberSetContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CenterToolStripMenuItem, Me.SecondToolStripMenuItem, Me.ThirdToolStripMenuItem, Me.FourthToolStripMenuItem, Me.FifthToolStripMenuItem, Me.ToolStripSeparator1, Me.GuestToolStripMenuItem, Me.ToolStripSeparator2, Me.ChgKanaToolStripMenuItem, Me.ToolStripSeparator4, Me.CMenu2PtVoToolStripMenuItem, Me.CMenu2PtDaToolStripMenuItem, Me.CMenu2PtViToolStripMenuItem, Me.CMenu2PtLifeToolStripMenuItem})
        Me.MemberSetContextMenuStrip.Name = "MemberSetContextMenuStrip"
        Me.MemberSetContextMenuStrip.Size = New System.Drawing.Size(181, 264)
        '
        'CenterToolStripMenuItem
        '
        Me.CenterToolStripMenuItem.Name = "CenterToolStripMenuItem"
        Me.CenterToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CenterToolStripMenuItem.Text = "センター指名"
        '
        'SecondToolStripMenuItem
        '
        Me.SecondToolStripMenuItem.Name = "SecondToolStripMenuItem"
        Me.SecondToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SecondToolStripMenuItem.Text = "二番手指名"
        '
        'ThirdToolStripMenuItem
        '
        Me.ThirdToolStripMenuItem.Name = "ThirdToolStripMenuItem"
        Me.ThirdToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ThirdToolStripMenuItem.Text = "三番手指名"
        '
        'FourthToolStripMenuItem
        '
        Me.FourthToolStripMenuItem.Name = "FourthToolStripMenuItem"
        Me.FourthToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FourthToolStripMenuItem.Text = "四番手指名"
        '
        'FifthToolStripMenuItem
        '
        Me.FifthToolStripMenuItem.Name = "FifthToolStripMenuItem"
        Me.FifthToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FifthToolStripMenuItem.Text = "五番手指名"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'GuestToolStripMenuItem
        '
        Me.GuestToolStripMenuItem.Name = "GuestToolStripMenuItem"
        Me.GuestToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.GuestToolStripMenuItem.Text = "ゲスト指名"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'ChgKanaToolStripMenuItem
        '
        Me.ChgKanaToolStripMenuItem.Name = "ChgKanaToolStripMenuItem"
        Me.ChgKanaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ChgKanaToolStripMenuItem.Text = "プロフィール表示"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(177, 6)
        '
        'CMenu2PtVoToolStripMenuItem
        '
        Me.CMenu2PtVoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu2PtVo0, Me.CMenu2PtVo1, Me.CMenu2PtVo2, Me.CMenu2PtVo3, Me.CMenu2PtVo4, Me.CMenu2PtVo5, Me.CMenu2PtVo6, Me.CMenu2PtVo7, Me.CMenu2PtVo8, Me.CMenu2PtVo9, Me.CMenu2PtVo10})
        Me.CMenu2PtVoToolStripMenuItem.Name = "CMenu2PtVoToolStripMenuItem"
        Me.CMenu2PtVoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CMenu2PtVoToolStripMenuItem.Text = "ポテンシャル(Vo)"
        '
        'CMenu2PtVo0
        '
        Me.CMenu2PtVo0.Name = "CMenu2PtVo0"
        Me.CMenu2PtVo0.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo0.Tag = "0"
        Me.CMenu2PtVo0.Text = "0"
        '
        'CMenu2PtVo1
        '
        Me.CMenu2PtVo1.Name = "CMenu2PtVo1"
        Me.CMenu2PtVo1.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo1.Tag = "1"
        Me.CMenu2PtVo1.Text = "1"
        '
        'CMenu2PtVo2
        '
        Me.CMenu2PtVo2.Name = "CMenu2PtVo2"
        Me.CMenu2PtVo2.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo2.Tag = "2"
        Me.CMenu2PtVo2.Text = "2"
        '
        'CMenu2PtVo3
        '
        Me.CMenu2PtVo3.Name = "CMenu2PtVo3"
        Me.CMenu2PtVo3.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo3.Tag = "3"
        Me.CMenu2PtVo3.Text = "3"
        '
        'CMenu2PtVo4
        '
        Me.CMenu2PtVo4.Name = "CMenu2PtVo4"
        Me.CMenu2PtVo4.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo4.Tag = "4"
        Me.CMenu2PtVo4.Text = "4"
        '
        'CMenu2PtVo5
        '
        Me.CMenu2PtVo5.Name = "CMenu2PtVo5"
        Me.CMenu2PtVo5.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo5.Tag = "5"
        Me.CMenu2PtVo5.Text = "5"
        '
        'CMenu2PtVo6
        '
        Me.CMenu2PtVo6.Name = "CMenu2PtVo6"
        Me.CMenu2PtVo6.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo6.Tag = "6"
        Me.CMenu2PtVo6.Text = "6"
        '
        'CMenu2PtVo7
        '
        Me.CMenu2PtVo7.Name = "CMenu2PtVo7"
        Me.CMenu2PtVo7.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo7.Tag = "7"
        Me.CMenu2PtVo7.Text = "7"
        '
        'CMenu2PtVo8
        '
        Me.CMenu2PtVo8.Name = "CMenu2PtVo8"
        Me.CMenu2PtVo8.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo8.Tag = "8"
        Me.CMenu2PtVo8.Text = "8"
        '
        'CMenu2PtVo9
        '
        Me.CMenu2PtVo9.Name = "CMenu2PtVo9"
        Me.CMenu2PtVo9.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo9.Tag = "9"
        Me.CMenu2PtVo9.Text = "9"
        '
        'CMenu2PtVo10
        '
        Me.CMenu2PtVo10.Name = "CMenu2PtVo10"
        Me.CMenu2PtVo10.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVo10.Tag = "10"
        Me.CMenu2PtVo10.Text = "10"
        '
        'CMenu2PtDaToolStripMenuItem
        '
        Me.CMenu2PtDaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu2PtDa0, Me.CMenu2PtDa1, Me.CMenu2PtDa2, Me.CMenu2PtDa3, Me.CMenu2PtDa4, Me.CMenu2PtDa5, Me.CMenu2PtDa6, Me.CMenu2PtDa7, Me.CMenu2PtDa8, Me.CMenu2PtDa9, Me.CMenu2PtDa10})
        Me.CMenu2PtDaToolStripMenuItem.Name = "CMenu2PtDaToolStripMenuItem"
        Me.CMenu2PtDaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CMenu2PtDaToolStripMenuItem.Text = "ポテンシャル(Da)"
        '
        'CMenu2PtDa0
        '
        Me.CMenu2PtDa0.Name = "CMenu2PtDa0"
        Me.CMenu2PtDa0.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa0.Tag = "0"
        Me.CMenu2PtDa0.Text = "0"
        '
        'CMenu2PtDa1
        '
        Me.CMenu2PtDa1.Name = "CMenu2PtDa1"
        Me.CMenu2PtDa1.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa1.Tag = "1"
        Me.CMenu2PtDa1.Text = "1"
        '
        'CMenu2PtDa2
        '
        Me.CMenu2PtDa2.Name = "CMenu2PtDa2"
        Me.CMenu2PtDa2.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa2.Tag = "2"
        Me.CMenu2PtDa2.Text = "2"
        '
        'CMenu2PtDa3
        '
        Me.CMenu2PtDa3.Name = "CMenu2PtDa3"
        Me.CMenu2PtDa3.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa3.Tag = "3"
        Me.CMenu2PtDa3.Text = "3"
        '
        'CMenu2PtDa4
        '
        Me.CMenu2PtDa4.Name = "CMenu2PtDa4"
        Me.CMenu2PtDa4.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa4.Tag = "4"
        Me.CMenu2PtDa4.Text = "4"
        '
        'CMenu2PtDa5
        '
        Me.CMenu2PtDa5.Name = "CMenu2PtDa5"
        Me.CMenu2PtDa5.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa5.Tag = "5"
        Me.CMenu2PtDa5.Text = "5"
        '
        'CMenu2PtDa6
        '
        Me.CMenu2PtDa6.Name = "CMenu2PtDa6"
        Me.CMenu2PtDa6.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa6.Tag = "6"
        Me.CMenu2PtDa6.Text = "6"
        '
        'CMenu2PtDa7
        '
        Me.CMenu2PtDa7.Name = "CMenu2PtDa7"
        Me.CMenu2PtDa7.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa7.Tag = "7"
        Me.CMenu2PtDa7.Text = "7"
        '
        'CMenu2PtDa8
        '
        Me.CMenu2PtDa8.Name = "CMenu2PtDa8"
        Me.CMenu2PtDa8.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa8.Tag = "8"
        Me.CMenu2PtDa8.Text = "8"
        '
        'CMenu2PtDa9
        '
        Me.CMenu2PtDa9.Name = "CMenu2PtDa9"
        Me.CMenu2PtDa9.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa9.Tag = "9"
        Me.CMenu2PtDa9.Text = "9"
        '
        'CMenu2PtDa10
        '
        Me.CMenu2PtDa10.Name = "CMenu2PtDa10"
        Me.CMenu2PtDa10.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtDa10.Tag = "10"
        Me.CMenu2PtDa10.Text = "10"
        '
        'CMenu2PtViToolStripMenuItem
        '
        Me.CMenu2PtViToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu2PtVi0, Me.CMenu2PtVi1, Me.CMenu2PtVi2, Me.CMenu2PtVi3, Me.CMenu2PtVi4, Me.CMenu2PtVi5, Me.CMenu2PtVi6, Me.CMenu2PtVi7, Me.CMenu2PtVi8, Me.CMenu2PtVi9, Me.CMenu2PtVi10})
        Me.CMenu2PtViToolStripMenuItem.Name = "CMenu2PtViToolStripMenuItem"
        Me.CMenu2PtViToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CMenu2PtViToolStripMenuItem.Text = "ポテンシャル(Vi)"
        '
        'CMenu2PtVi0
        '
        Me.CMenu2PtVi0.Name = "CMenu2PtVi0"
        Me.CMenu2PtVi0.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi0.Tag = "0"
        Me.CMenu2PtVi0.Text = "0"
        '
        'CMenu2PtVi1
        '
        Me.CMenu2PtVi1.Name = "CMenu2PtVi1"
        Me.CMenu2PtVi1.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi1.Tag = "1"
        Me.CMenu2PtVi1.Text = "1"
        '
        'CMenu2PtVi2
        '
        Me.CMenu2PtVi2.Name = "CMenu2PtVi2"
        Me.CMenu2PtVi2.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi2.Tag = "2"
        Me.CMenu2PtVi2.Text = "2"
        '
        'CMenu2PtVi3
        '
        Me.CMenu2PtVi3.Name = "CMenu2PtVi3"
        Me.CMenu2PtVi3.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi3.Tag = "3"
        Me.CMenu2PtVi3.Text = "3"
        '
        'CMenu2PtVi4
        '
        Me.CMenu2PtVi4.Name = "CMenu2PtVi4"
        Me.CMenu2PtVi4.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi4.Tag = "4"
        Me.CMenu2PtVi4.Text = "4"
        '
        'CMenu2PtVi5
        '
        Me.CMenu2PtVi5.Name = "CMenu2PtVi5"
        Me.CMenu2PtVi5.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi5.Tag = "5"
        Me.CMenu2PtVi5.Text = "5"
        '
        'CMenu2PtVi6
        '
        Me.CMenu2PtVi6.Name = "CMenu2PtVi6"
        Me.CMenu2PtVi6.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi6.Tag = "6"
        Me.CMenu2PtVi6.Text = "6"
        '
        'CMenu2PtVi7
        '
        Me.CMenu2PtVi7.Name = "CMenu2PtVi7"
        Me.CMenu2PtVi7.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi7.Tag = "7"
        Me.CMenu2PtVi7.Text = "7"
        '
        'CMenu2PtVi8
        '
        Me.CMenu2PtVi8.Name = "CMenu2PtVi8"
        Me.CMenu2PtVi8.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi8.Tag = "8"
        Me.CMenu2PtVi8.Text = "8"
        '
        'CMenu2PtVi9
        '
        Me.CMenu2PtVi9.Name = "CMenu2PtVi9"
        Me.CMenu2PtVi9.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi9.Tag = "9"
        Me.CMenu2PtVi9.Text = "9"
        '
        'CMenu2PtVi10
        '
        Me.CMenu2PtVi10.Name = "CMenu2PtVi10"
        Me.CMenu2PtVi10.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtVi10.Tag = "10"
        Me.CMenu2PtVi10.Text = "10"
        '
        'CMenu2PtLifeToolStripMenuItem
        '
        Me.CMenu2PtLifeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu2PtLife0, Me.CMenu2PtLife1, Me.CMenu2PtLife2, Me.CMenu2PtLife3, Me.CMenu2PtLife4, Me.CMenu2PtLife5, Me.CMenu2PtLife6, Me.CMenu2PtLife7, Me.CMenu2PtLife8, Me.CMenu2PtLife9, Me.CMenu2PtLife10})
        Me.CMenu2PtLifeToolStripMenuItem.Name = "CMenu2PtLifeToolStripMenuItem"
        Me.CMenu2PtLifeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CMenu2PtLifeToolStripMenuItem.Text = "ポテンシャル(Life)"
        '
        'CMenu2PtLife0
        '
        Me.CMenu2PtLife0.Name = "CMenu2PtLife0"
        Me.CMenu2PtLife0.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife0.Tag = "0"
        Me.CMenu2PtLife0.Text = "0"
        '
        'CMenu2PtLife1
        '
        Me.CMenu2PtLife1.Name = "CMenu2PtLife1"
        Me.CMenu2PtLife1.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife1.Tag = "1"
        Me.CMenu2PtLife1.Text = "1"
        '
        'CMenu2PtLife2
        '
        Me.CMenu2PtLife2.Name = "CMenu2PtLife2"
        Me.CMenu2PtLife2.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife2.Tag = "2"
        Me.CMenu2PtLife2.Text = "2"
        '
        'CMenu2PtLife3
        '
        Me.CMenu2PtLife3.Name = "CMenu2PtLife3"
        Me.CMenu2PtLife3.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife3.Tag = "3"
        Me.CMenu2PtLife3.Text = "3"
        '
        'CMenu2PtLife4
        '
        Me.CMenu2PtLife4.Name = "CMenu2PtLife4"
        Me.CMenu2PtLife4.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife4.Tag = "4"
        Me.CMenu2PtLife4.Text = "4"
        '
        'CMenu2PtLife5
        '
        Me.CMenu2PtLife5.Name = "CMenu2PtLife5"
        Me.CMenu2PtLife5.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife5.Tag = "5"
        Me.CMenu2PtLife5.Text = "5"
        '
        'CMenu2PtLife6
        '
        Me.CMenu2PtLife6.Name = "CMenu2PtLife6"
        Me.CMenu2PtLife6.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife6.Tag = "6"
        Me.CMenu2PtLife6.Text = "6"
        '
        'CMenu2PtLife7
        '
        Me.CMenu2PtLife7.Name = "CMenu2PtLife7"
        Me.CMenu2PtLife7.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife7.Tag = "7"
        Me.CMenu2PtLife7.Text = "7"
        '
        'CMenu2PtLife8
        '
        Me.CMenu2PtLife8.Name = "CMenu2PtLife8"
        Me.CMenu2PtLife8.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife8.Tag = "8"
        Me.CMenu2PtLife8.Text = "8"
        '
        'CMenu2PtLife9
        '
        Me.CMenu2PtLife9.Name = "CMenu2PtLife9"
        Me.CMenu2PtLife9.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife9.Tag = "9"
        Me.CMenu2PtLife9.Text = "9"
        '
        'CMenu2PtLife10
        '
        Me.CMenu2PtLife10.Name = "CMenu2PtLife10"
        Me.CMenu2PtLife10.Size = New System.Drawing.Size(86, 22)
        Me.CMenu2PtLife10.Tag = "10"
        Me.CMenu2PtLife10.Text = "10"
        '
        'MainGuestContextMenuStrip
        '
        Me.MainGuestContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenuAblLvToolStripMenuItem, Me.ToolStripSeparator3, Me.CMenuPtVoToolStripMenuItem, Me.CMenuPtDaToolStripMenuItem, Me.CMenuPtViToolStripMenuItem, Me.CMenuPtLifeToolStripMenuItem, Me.ToolStripSeparator5, Me.CMenuRestIdolToolStripMenuItem})
        Me.MainGuestContextMenuStrip.Name = "MainGuestContextMenuStrip"
        Me.MainGuestContextMenuStrip.Size = New System.Drawing.Size(169, 148)
        '
        'CMenuAblLvToolStripMenuItem
        '
        Me.CMenuAblLvToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenuAblLv1, Me.CMenuAblLv2, Me.CMenuAblLv3, Me.CMenuAblLv4, Me.CMenuAblLv5, Me.CMenuAblLv6, Me.CMenuAblLv7, Me.CMenuAblLv8, Me.CMenuAblLv9, Me.CMenuAblLv10})
        Me.CMenuAblLvToolStripMenuItem.Name = "CMenuAblLvToolStripMenuItem"
        Me.CMenuAblLvToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenuAblLvToolStripMenuItem.Text = "特技レベル"
        '
        'CMenuAblLv1
        '
        Me.CMenuAblLv1.Name = "CMenuAblLv1"
        Me.CMenuAblLv1.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv1.Tag = "1"
        Me.CMenuAblLv1.Text = "1"
        '
        'CMenuAblLv2
        '
        Me.CMenuAblLv2.Name = "CMenuAblLv2"
        Me.CMenuAblLv2.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv2.Tag = "2"
        Me.CMenuAblLv2.Text = "2"
        '
        'CMenuAblLv3
        '
        Me.CMenuAblLv3.Name = "CMenuAblLv3"
        Me.CMenuAblLv3.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv3.Tag = "3"
        Me.CMenuAblLv3.Text = "3"
        '
        'CMenuAblLv4
        '
        Me.CMenuAblLv4.Name = "CMenuAblLv4"
        Me.CMenuAblLv4.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv4.Tag = "4"
        Me.CMenuAblLv4.Text = "4"
        '
        'CMenuAblLv5
        '
        Me.CMenuAblLv5.Name = "CMenuAblLv5"
        Me.CMenuAblLv5.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv5.Tag = "5"
        Me.CMenuAblLv5.Text = "5"
        '
        'CMenuAblLv6
        '
        Me.CMenuAblLv6.Name = "CMenuAblLv6"
        Me.CMenuAblLv6.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv6.Tag = "6"
        Me.CMenuAblLv6.Text = "6"
        '
        'CMenuAblLv7
        '
        Me.CMenuAblLv7.Name = "CMenuAblLv7"
        Me.CMenuAblLv7.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv7.Tag = "7"
        Me.CMenuAblLv7.Text = "7"
        '
        'CMenuAblLv8
        '
        Me.CMenuAblLv8.Name = "CMenuAblLv8"
        Me.CMenuAblLv8.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv8.Tag = "8"
        Me.CMenuAblLv8.Text = "8"
        '
        'CMenuAblLv9
        '
        Me.CMenuAblLv9.Name = "CMenuAblLv9"
        Me.CMenuAblLv9.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv9.Tag = "9"
        Me.CMenuAblLv9.Text = "9"
        '
        'CMenuAblLv10
        '
        Me.CMenuAblLv10.Name = "CMenuAblLv10"
        Me.CMenuAblLv10.Size = New System.Drawing.Size(86, 22)
        Me.CMenuAblLv10.Tag = "10"
        Me.CMenuAblLv10.Text = "10"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(165, 6)
        '
        'CMenuPtVoToolStripMenuItem
        '
        Me.CMenuPtVoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenuPtVo0, Me.CMenuPtVo1, Me.CMenuPtVo2, Me.CMenuPtVo3, Me.CMenuPtVo4, Me.CMenuPtVo5, Me.CMenuPtVo6, Me.CMenuPtVo7, Me.CMenuPtVo8, Me.CMenuPtVo9, Me.CMenuPtVo10})
        Me.CMenuPtVoToolStripMenuItem.Name = "CMenuPtVoToolStripMenuItem"
        Me.CMenuPtVoToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenuPtVoToolStripMenuItem.Text = "ポテンシャル(Vo)"
        '
        'CMenuPtVo0
        '
        Me.CMenuPtVo0.Name = "CMenuPtVo0"
        Me.CMenuPtVo0.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo0.Tag = "0"
        Me.CMenuPtVo0.Text = "0"
        '
        'CMenuPtVo1
        '
        Me.CMenuPtVo1.Name = "CMenuPtVo1"
        Me.CMenuPtVo1.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo1.Tag = "1"
        Me.CMenuPtVo1.Text = "1"
        '
        'CMenuPtVo2
        '
        Me.CMenuPtVo2.Name = "CMenuPtVo2"
        Me.CMenuPtVo2.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo2.Tag = "2"
        Me.CMenuPtVo2.Text = "2"
        '
        'CMenuPtVo3
        '
        Me.CMenuPtVo3.Name = "CMenuPtVo3"
        Me.CMenuPtVo3.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo3.Tag = "3"
        Me.CMenuPtVo3.Text = "3"
        '
        'CMenuPtVo4
        '
        Me.CMenuPtVo4.Name = "CMenuPtVo4"
        Me.CMenuPtVo4.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo4.Tag = "4"
        Me.CMenuPtVo4.Text = "4"
        '
        'CMenuPtVo5
        '
        Me.CMenuPtVo5.Name = "CMenuPtVo5"
        Me.CMenuPtVo5.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo5.Tag = "5"
        Me.CMenuPtVo5.Text = "5"
        '
        'CMenuPtVo6
        '
        Me.CMenuPtVo6.Name = "CMenuPtVo6"
        Me.CMenuPtVo6.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo6.Tag = "6"
        Me.CMenuPtVo6.Text = "6"
        '
        'CMenuPtVo7
        '
        Me.CMenuPtVo7.Name = "CMenuPtVo7"
        Me.CMenuPtVo7.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo7.Tag = "7"
        Me.CMenuPtVo7.Text = "7"
        '
        'CMenuPtVo8
        '
        Me.CMenuPtVo8.Name = "CMenuPtVo8"
        Me.CMenuPtVo8.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo8.Tag = "8"
        Me.CMenuPtVo8.Text = "8"
        '
        'CMenuPtVo9
        '
        Me.CMenuPtVo9.Name = "CMenuPtVo9"
        Me.CMenuPtVo9.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo9.Tag = "9"
        Me.CMenuPtVo9.Text = "9"
        '
        'CMenuPtVo10
        '
        Me.CMenuPtVo10.Name = "CMenuPtVo10"
        Me.CMenuPtVo10.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVo10.Tag = "10"
        Me.CMenuPtVo10.Text = "10"
        '
        'CMenuPtDaToolStripMenuItem
        '
        Me.CMenuPtDaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenuPtDa0, Me.CMenuPtDa1, Me.CMenuPtDa2, Me.CMenuPtDa3, Me.CMenuPtDa4, Me.CMenuPtDa5, Me.CMenuPtDa6, Me.CMenuPtDa7, Me.CMenuPtDa8, Me.CMenuPtDa9, Me.CMenuPtDa10})
        Me.CMenuPtDaToolStripMenuItem.Name = "CMenuPtDaToolStripMenuItem"
        Me.CMenuPtDaToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenuPtDaToolStripMenuItem.Text = "ポテンシャル(Da)"
        '
        'CMenuPtDa0
        '
        Me.CMenuPtDa0.Name = "CMenuPtDa0"
        Me.CMenuPtDa0.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa0.Tag = "0"
        Me.CMenuPtDa0.Text = "0"
        '
        'CMenuPtDa1
        '
        Me.CMenuPtDa1.Name = "CMenuPtDa1"
        Me.CMenuPtDa1.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa1.Tag = "1"
        Me.CMenuPtDa1.Text = "1"
        '
        'CMenuPtDa2
        '
        Me.CMenuPtDa2.Name = "CMenuPtDa2"
        Me.CMenuPtDa2.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa2.Tag = "2"
        Me.CMenuPtDa2.Text = "2"
        '
        'CMenuPtDa3
        '
        Me.CMenuPtDa3.Name = "CMenuPtDa3"
        Me.CMenuPtDa3.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa3.Tag = "3"
        Me.CMenuPtDa3.Text = "3"
        '
        'CMenuPtDa4
        '
        Me.CMenuPtDa4.Name = "CMenuPtDa4"
        Me.CMenuPtDa4.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa4.Tag = "4"
        Me.CMenuPtDa4.Text = "4"
        '
        'CMenuPtDa5
        '
        Me.CMenuPtDa5.Name = "CMenuPtDa5"
        Me.CMenuPtDa5.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa5.Tag = "5"
        Me.CMenuPtDa5.Text = "5"
        '
        'CMenuPtDa6
        '
        Me.CMenuPtDa6.Name = "CMenuPtDa6"
        Me.CMenuPtDa6.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa6.Tag = "6"
        Me.CMenuPtDa6.Text = "6"
        '
        'CMenuPtDa7
        '
        Me.CMenuPtDa7.Name = "CMenuPtDa7"
        Me.CMenuPtDa7.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa7.Tag = "7"
        Me.CMenuPtDa7.Text = "7"
        '
        'CMenuPtDa8
        '
        Me.CMenuPtDa8.Name = "CMenuPtDa8"
        Me.CMenuPtDa8.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa8.Tag = "8"
        Me.CMenuPtDa8.Text = "8"
        '
        'CMenuPtDa9
        '
        Me.CMenuPtDa9.Name = "CMenuPtDa9"
        Me.CMenuPtDa9.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa9.Tag = "9"
        Me.CMenuPtDa9.Text = "9"
        '
        'CMenuPtDa10
        '
        Me.CMenuPtDa10.Name = "CMenuPtDa10"
        Me.CMenuPtDa10.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtDa10.Tag = "10"
        Me.CMenuPtDa10.Text = "10"
        '
        'CMenuPtViToolStripMenuItem
        '
        Me.CMenuPtViToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenuPtVi0, Me.CMenuPtVi1, Me.CMenuPtVi2, Me.CMenuPtVi3, Me.CMenuPtVi4, Me.CMenuPtVi5, Me.CMenuPtVi6, Me.CMenuPtVi7, Me.CMenuPtVi8, Me.CMenuPtVi9, Me.CMenuPtVi10})
        Me.CMenuPtViToolStripMenuItem.Name = "CMenuPtViToolStripMenuItem"
        Me.CMenuPtViToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenuPtViToolStripMenuItem.Text = "ポテンシャル(Vi)"
        '
        'CMenuPtVi0
        '
        Me.CMenuPtVi0.Name = "CMenuPtVi0"
        Me.CMenuPtVi0.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi0.Tag = "0"
        Me.CMenuPtVi0.Text = "0"
        '
        'CMenuPtVi1
        '
        Me.CMenuPtVi1.Name = "CMenuPtVi1"
        Me.CMenuPtVi1.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi1.Tag = "1"
        Me.CMenuPtVi1.Text = "1"
        '
        'CMenuPtVi2
        '
        Me.CMenuPtVi2.Name = "CMenuPtVi2"
        Me.CMenuPtVi2.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi2.Tag = "2"
        Me.CMenuPtVi2.Text = "2"
        '
        'CMenuPtVi3
        '
        Me.CMenuPtVi3.Name = "CMenuPtVi3"
        Me.CMenuPtVi3.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi3.Tag = "3"
        Me.CMenuPtVi3.Text = "3"
        '
        'CMenuPtVi4
        '
        Me.CMenuPtVi4.Name = "CMenuPtVi4"
        Me.CMenuPtVi4.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi4.Tag = "4"
        Me.CMenuPtVi4.Text = "4"
        '
        'CMenuPtVi5
        '
        Me.CMenuPtVi5.Name = "CMenuPtVi5"
        Me.CMenuPtVi5.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi5.Tag = "5"
        Me.CMenuPtVi5.Text = "5"
        '
        'CMenuPtVi6
        '
        Me.CMenuPtVi6.Name = "CMenuPtVi6"
        Me.CMenuPtVi6.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi6.Tag = "6"
        Me.CMenuPtVi6.Text = "6"
        '
        'CMenuPtVi7
        '
        Me.CMenuPtVi7.Name = "CMenuPtVi7"
        Me.CMenuPtVi7.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi7.Tag = "7"
        Me.CMenuPtVi7.Text = "7"
        '
        'CMenuPtVi8
        '
        Me.CMenuPtVi8.Name = "CMenuPtVi8"
        Me.CMenuPtVi8.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi8.Tag = "8"
        Me.CMenuPtVi8.Text = "8"
        '
        'CMenuPtVi9
        '
        Me.CMenuPtVi9.Name = "CMenuPtVi9"
        Me.CMenuPtVi9.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi9.Tag = "9"
        Me.CMenuPtVi9.Text = "9"
        '
        'CMenuPtVi10
        '
        Me.CMenuPtVi10.Name = "CMenuPtVi10"
        Me.CMenuPtVi10.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtVi10.Tag = "10"
        Me.CMenuPtVi10.Text = "10"
        '
        'CMenuPtLifeToolStripMenuItem
        '
        Me.CMenuPtLifeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenuPtLife0, Me.CMenuPtLife1, Me.CMenuPtLife2, Me.CMenuPtLife3, Me.CMenuPtLife4, Me.CMenuPtLife5, Me.CMenuPtLife6, Me.CMenuPtLife7, Me.CMenuPtLife8, Me.CMenuPtLife9, Me.CMenuPtLife10})
        Me.CMenuPtLifeToolStripMenuItem.Name = "CMenuPtLifeToolStripMenuItem"
        Me.CMenuPtLifeToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenuPtLifeToolStripMenuItem.Text = "ポテンシャル(Life)"
        '
        'CMenuPtLife0
        '
        Me.CMenuPtLife0.Name = "CMenuPtLife0"
        Me.CMenuPtLife0.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife0.Tag = "0"
        Me.CMenuPtLife0.Text = "0"
        '
        'CMenuPtLife1
        '
        Me.CMenuPtLife1.Name = "CMenuPtLife1"
        Me.CMenuPtLife1.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife1.Tag = "1"
        Me.CMenuPtLife1.Text = "1"
        '
        'CMenuPtLife2
        '
        Me.CMenuPtLife2.Name = "CMenuPtLife2"
        Me.CMenuPtLife2.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife2.Tag = "2"
        Me.CMenuPtLife2.Text = "2"
        '
        'CMenuPtLife3
        '
        Me.CMenuPtLife3.Name = "CMenuPtLife3"
        Me.CMenuPtLife3.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife3.Tag = "3"
        Me.CMenuPtLife3.Text = "3"
        '
        'CMenuPtLife4
        '
        Me.CMenuPtLife4.Name = "CMenuPtLife4"
        Me.CMenuPtLife4.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife4.Tag = "4"
        Me.CMenuPtLife4.Text = "4"
        '
        'CMenuPtLife5
        '
        Me.CMenuPtLife5.Name = "CMenuPtLife5"
        Me.CMenuPtLife5.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife5.Tag = "5"
        Me.CMenuPtLife5.Text = "5"
        '
        'CMenuPtLife6
        '
        Me.CMenuPtLife6.Name = "CMenuPtLife6"
        Me.CMenuPtLife6.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife6.Tag = "6"
        Me.CMenuPtLife6.Text = "6"
        '
        'CMenuPtLife7
        '
        Me.CMenuPtLife7.Name = "CMenuPtLife7"
        Me.CMenuPtLife7.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife7.Tag = "7"
        Me.CMenuPtLife7.Text = "7"
        '
        'CMenuPtLife8
        '
        Me.CMenuPtLife8.Name = "CMenuPtLife8"
        Me.CMenuPtLife8.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife8.Tag = "8"
        Me.CMenuPtLife8.Text = "8"
        '
        'CMenuPtLife9
        '
        Me.CMenuPtLife9.Name = "CMenuPtLife9"
        Me.CMenuPtLife9.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife9.Tag = "9"
        Me.CMenuPtLife9.Text = "9"
        '
        'CMenuPtLife10
        '
        Me.CMenuPtLife10.Name = "CMenuPtLife10"
        Me.CMenuPtLife10.Size = New System.Drawing.Size(86, 22)
        Me.CMenuPtLife10.Tag = "10"
        Me.CMenuPtLife10.Text = "10"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(165, 6)
        '
        'CMenuRestIdolToolStripMenuItem
        '
        Me.CMenuRestIdolToolStripMenuItem.Name = "CMenuRestIdolToolStripMenuItem"
        Me.CMenuRestIdolToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenuRestIdolToolStripMenuItem.Text = "メンバーから外す"
        '
        'SupportContextMenuStrip
        '
        Me.SupportContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu3PtVoToolStripMenuItem, Me.CMenu3PtDaToolStripMenuItem, Me.CMenu3PtViToolStripMenuItem, Me.CMenu3PtLifeToolStripMenuItem})
        Me.SupportContextMenuStrip.Name = "SupportContextMenuStrip"
        Me.SupportContextMenuStrip.Size = New System.Drawing.Size(169, 92)
        '
        'CMenu3PtVoToolStripMenuItem
        '
        Me.CMenu3PtVoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu3PtVo0, Me.CMenu3PtVo1, Me.CMenu3PtVo2, Me.CMenu3PtVo3, Me.CMenu3PtVo4, Me.CMenu3PtVo5, Me.CMenu3PtVo6, Me.CMenu3PtVo7, Me.CMenu3PtVo8, Me.CMenu3PtVo9, Me.CMenu3PtVo10})
        Me.CMenu3PtVoToolStripMenuItem.Name = "CMenu3PtVoToolStripMenuItem"
        Me.CMenu3PtVoToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenu3PtVoToolStripMenuItem.Text = "ポテンシャル(Vo)"
        '
        'CMenu3PtVo0
        '
        Me.CMenu3PtVo0.Name = "CMenu3PtVo0"
        Me.CMenu3PtVo0.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo0.Tag = "0"
        Me.CMenu3PtVo0.Text = "0"
        '
        'CMenu3PtVo1
        '
        Me.CMenu3PtVo1.Name = "CMenu3PtVo1"
        Me.CMenu3PtVo1.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo1.Tag = "1"
        Me.CMenu3PtVo1.Text = "1"
        '
        'CMenu3PtVo2
        '
        Me.CMenu3PtVo2.Name = "CMenu3PtVo2"
        Me.CMenu3PtVo2.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo2.Tag = "2"
        Me.CMenu3PtVo2.Text = "2"
        '
        'CMenu3PtVo3
        '
        Me.CMenu3PtVo3.Name = "CMenu3PtVo3"
        Me.CMenu3PtVo3.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo3.Tag = "3"
        Me.CMenu3PtVo3.Text = "3"
        '
        'CMenu3PtVo4
        '
        Me.CMenu3PtVo4.Name = "CMenu3PtVo4"
        Me.CMenu3PtVo4.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo4.Tag = "4"
        Me.CMenu3PtVo4.Text = "4"
        '
        'CMenu3PtVo5
        '
        Me.CMenu3PtVo5.Name = "CMenu3PtVo5"
        Me.CMenu3PtVo5.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo5.Tag = "5"
        Me.CMenu3PtVo5.Text = "5"
        '
        'CMenu3PtVo6
        '
        Me.CMenu3PtVo6.Name = "CMenu3PtVo6"
        Me.CMenu3PtVo6.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo6.Tag = "6"
        Me.CMenu3PtVo6.Text = "6"
        '
        'CMenu3PtVo7
        '
        Me.CMenu3PtVo7.Name = "CMenu3PtVo7"
        Me.CMenu3PtVo7.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo7.Tag = "7"
        Me.CMenu3PtVo7.Text = "7"
        '
        'CMenu3PtVo8
        '
        Me.CMenu3PtVo8.Name = "CMenu3PtVo8"
        Me.CMenu3PtVo8.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo8.Tag = "8"
        Me.CMenu3PtVo8.Text = "8"
        '
        'CMenu3PtVo9
        '
        Me.CMenu3PtVo9.Name = "CMenu3PtVo9"
        Me.CMenu3PtVo9.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo9.Tag = "9"
        Me.CMenu3PtVo9.Text = "9"
        '
        'CMenu3PtVo10
        '
        Me.CMenu3PtVo10.Name = "CMenu3PtVo10"
        Me.CMenu3PtVo10.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVo10.Tag = "10"
        Me.CMenu3PtVo10.Text = "10"
        '
        'CMenu3PtDaToolStripMenuItem
        '
        Me.CMenu3PtDaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu3PtDa0, Me.CMenu3PtDa1, Me.CMenu3PtDa2, Me.CMenu3PtDa3, Me.CMenu3PtDa4, Me.CMenu3PtDa5, Me.CMenu3PtDa6, Me.CMenu3PtDa7, Me.CMenu3PtDa8, Me.CMenu3PtDa9, Me.CMenu3PtDa10})
        Me.CMenu3PtDaToolStripMenuItem.Name = "CMenu3PtDaToolStripMenuItem"
        Me.CMenu3PtDaToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenu3PtDaToolStripMenuItem.Text = "ポテンシャル(Da)"
        '
        'CMenu3PtDa0
        '
        Me.CMenu3PtDa0.Name = "CMenu3PtDa0"
        Me.CMenu3PtDa0.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa0.Tag = "0"
        Me.CMenu3PtDa0.Text = "0"
        '
        'CMenu3PtDa1
        '
        Me.CMenu3PtDa1.Name = "CMenu3PtDa1"
        Me.CMenu3PtDa1.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa1.Tag = "1"
        Me.CMenu3PtDa1.Text = "1"
        '
        'CMenu3PtDa2
        '
        Me.CMenu3PtDa2.Name = "CMenu3PtDa2"
        Me.CMenu3PtDa2.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa2.Tag = "2"
        Me.CMenu3PtDa2.Text = "2"
        '
        'CMenu3PtDa3
        '
        Me.CMenu3PtDa3.Name = "CMenu3PtDa3"
        Me.CMenu3PtDa3.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa3.Tag = "3"
        Me.CMenu3PtDa3.Text = "3"
        '
        'CMenu3PtDa4
        '
        Me.CMenu3PtDa4.Name = "CMenu3PtDa4"
        Me.CMenu3PtDa4.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa4.Tag = "4"
        Me.CMenu3PtDa4.Text = "4"
        '
        'CMenu3PtDa5
        '
        Me.CMenu3PtDa5.Name = "CMenu3PtDa5"
        Me.CMenu3PtDa5.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa5.Tag = "5"
        Me.CMenu3PtDa5.Text = "5"
        '
        'CMenu3PtDa6
        '
        Me.CMenu3PtDa6.Name = "CMenu3PtDa6"
        Me.CMenu3PtDa6.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa6.Tag = "6"
        Me.CMenu3PtDa6.Text = "6"
        '
        'CMenu3PtDa7
        '
        Me.CMenu3PtDa7.Name = "CMenu3PtDa7"
        Me.CMenu3PtDa7.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa7.Tag = "7"
        Me.CMenu3PtDa7.Text = "7"
        '
        'CMenu3PtDa8
        '
        Me.CMenu3PtDa8.Name = "CMenu3PtDa8"
        Me.CMenu3PtDa8.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa8.Tag = "8"
        Me.CMenu3PtDa8.Text = "8"
        '
        'CMenu3PtDa9
        '
        Me.CMenu3PtDa9.Name = "CMenu3PtDa9"
        Me.CMenu3PtDa9.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa9.Tag = "9"
        Me.CMenu3PtDa9.Text = "9"
        '
        'CMenu3PtDa10
        '
        Me.CMenu3PtDa10.Name = "CMenu3PtDa10"
        Me.CMenu3PtDa10.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtDa10.Tag = "10"
        Me.CMenu3PtDa10.Text = "10"
        '
        'CMenu3PtViToolStripMenuItem
        '
        Me.CMenu3PtViToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu3PtVi0, Me.CMenu3PtVi1, Me.CMenu3PtVi2, Me.CMenu3PtVi3, Me.CMenu3PtVi4, Me.CMenu3PtVi5, Me.CMenu3PtVi6, Me.CMenu3PtVi7, Me.CMenu3PtVi8, Me.CMenu3PtVi9, Me.CMenu3PtVi10})
        Me.CMenu3PtViToolStripMenuItem.Name = "CMenu3PtViToolStripMenuItem"
        Me.CMenu3PtViToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenu3PtViToolStripMenuItem.Text = "ポテンシャル(Vi)"
        '
        'CMenu3PtVi0
        '
        Me.CMenu3PtVi0.Name = "CMenu3PtVi0"
        Me.CMenu3PtVi0.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi0.Tag = "0"
        Me.CMenu3PtVi0.Text = "0"
        '
        'CMenu3PtVi1
        '
        Me.CMenu3PtVi1.Name = "CMenu3PtVi1"
        Me.CMenu3PtVi1.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi1.Tag = "1"
        Me.CMenu3PtVi1.Text = "1"
        '
        'CMenu3PtVi2
        '
        Me.CMenu3PtVi2.Name = "CMenu3PtVi2"
        Me.CMenu3PtVi2.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi2.Tag = "2"
        Me.CMenu3PtVi2.Text = "2"
        '
        'CMenu3PtVi3
        '
        Me.CMenu3PtVi3.Name = "CMenu3PtVi3"
        Me.CMenu3PtVi3.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi3.Tag = "3"
        Me.CMenu3PtVi3.Text = "3"
        '
        'CMenu3PtVi4
        '
        Me.CMenu3PtVi4.Name = "CMenu3PtVi4"
        Me.CMenu3PtVi4.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi4.Tag = "4"
        Me.CMenu3PtVi4.Text = "4"
        '
        'CMenu3PtVi5
        '
        Me.CMenu3PtVi5.Name = "CMenu3PtVi5"
        Me.CMenu3PtVi5.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi5.Tag = "5"
        Me.CMenu3PtVi5.Text = "5"
        '
        'CMenu3PtVi6
        '
        Me.CMenu3PtVi6.Name = "CMenu3PtVi6"
        Me.CMenu3PtVi6.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi6.Tag = "6"
        Me.CMenu3PtVi6.Text = "6"
        '
        'CMenu3PtVi7
        '
        Me.CMenu3PtVi7.Name = "CMenu3PtVi7"
        Me.CMenu3PtVi7.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi7.Tag = "7"
        Me.CMenu3PtVi7.Text = "7"
        '
        'CMenu3PtVi8
        '
        Me.CMenu3PtVi8.Name = "CMenu3PtVi8"
        Me.CMenu3PtVi8.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi8.Tag = "8"
        Me.CMenu3PtVi8.Text = "8"
        '
        'CMenu3PtVi9
        '
        Me.CMenu3PtVi9.Name = "CMenu3PtVi9"
        Me.CMenu3PtVi9.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi9.Tag = "9"
        Me.CMenu3PtVi9.Text = "9"
        '
        'CMenu3PtVi10
        '
        Me.CMenu3PtVi10.Name = "CMenu3PtVi10"
        Me.CMenu3PtVi10.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtVi10.Tag = "10"
        Me.CMenu3PtVi10.Text = "10"
        '
        'CMenu3PtLifeToolStripMenuItem
        '
        Me.CMenu3PtLifeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMenu3PtLife0, Me.CMenu3PtLife1, Me.CMenu3PtLife2, Me.CMenu3PtLife3, Me.CMenu3PtLife4, Me.CMenu3PtLife5, Me.CMenu3PtLife6, Me.CMenu3PtLife7, Me.CMenu3PtLife8, Me.CMenu3PtLife9, Me.CMenu3PtLife10})
        Me.CMenu3PtLifeToolStripMenuItem.Name = "CMenu3PtLifeToolStripMenuItem"
        Me.CMenu3PtLifeToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CMenu3PtLifeToolStripMenuItem.Text = "ポテンシャル(Life)"
        '
        'CMenu3PtLife0
        '
        Me.CMenu3PtLife0.Name = "CMenu3PtLife0"
        Me.CMenu3PtLife0.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife0.Tag = "0"
        Me.CMenu3PtLife0.Text = "0"
        '
        'CMenu3PtLife1
        '
        Me.CMenu3PtLife1.Name = "CMenu3PtLife1"
        Me.CMenu3PtLife1.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife1.Tag = "1"
        Me.CMenu3PtLife1.Text = "1"
        '
        'CMenu3PtLife2
        '
        Me.CMenu3PtLife2.Name = "CMenu3PtLife2"
        Me.CMenu3PtLife2.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife2.Tag = "2"
        Me.CMenu3PtLife2.Text = "2"
        '
        'CMenu3PtLife3
        '
        Me.CMenu3PtLife3.Name = "CMenu3PtLife3"
        Me.CMenu3PtLife3.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife3.Tag = "3"
        Me.CMenu3PtLife3.Text = "3"
        '
        'CMenu3PtLife4
        '
        Me.CMenu3PtLife4.Name = "CMenu3PtLife4"
        Me.CMenu3PtLife4.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife4.Tag = "4"
        Me.CMenu3PtLife4.Text = "4"
        '
        'CMenu3PtLife5
        '
        Me.CMenu3PtLife5.Name = "CMenu3PtLife5"
        Me.CMenu3PtLife5.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife5.Tag = "5"
        Me.CMenu3PtLife5.Text = "5"
        '
        'CMenu3PtLife6
        '
        Me.CMenu3PtLife6.Name = "CMenu3PtLife6"
        Me.CMenu3PtLife6.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife6.Tag = "6"
        Me.CMenu3PtLife6.Text = "6"
        '
        'CMenu3PtLife7
        '
        Me.CMenu3PtLife7.Name = "CMenu3PtLife7"
        Me.CMenu3PtLife7.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife7.Tag = "7"
        Me.CMenu3PtLife7.Text = "7"
        '
        'CMenu3PtLife8
        '
        Me.CMenu3PtLife8.Name = "CMenu3PtLife8"
        Me.CMenu3PtLife8.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife8.Tag = "8"
        Me.CMenu3PtLife8.Text = "8"
        '
        'CMenu3PtLife9
        '
        Me.CMenu3PtLife9.Name = "CMenu3PtLife9"
        Me.CMenu3PtLife9.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife9.Tag = "9"
        Me.CMenu3PtLife9.Text = "9"
        '
        'CMenu3PtLife10
        '
        Me.CMenu3PtLife10.Name = "CMenu3PtLife10"
        Me.CMenu3PtLife10.Size = New System.Drawing.Size(86, 22)
        Me.CMenu3PtLife10.Tag = "10"
        Me.CMenu3PtLife10.Text = "10"
        '
        'AbilityTabPage
        '
        Me.AbilityTabPage.Controls.Add(Me.AblChangeButton)
        Me.AbilityTabPage.Controls.Add(Me.ScaleCaptionLabel)
        Me.AbilityTabPage.Controls.Add(Me.ScaleNumericUpDown)
        Me.AbilityTabPage.Controls.Add(Me.AbilityDrawCaptionLabel)
        Me.AbilityTabPage.Controls.Add(Me.AvilityLabelDrawCheckBox)
        Me.AbilityTabPage.Controls.Add(Me.Label29)
        Me.AbilityTabPage.Controls.Add(Me.CheckBox1)
        Me.AbilityTabPage.Controls.Add(Me.CheckBox2)
        Me.AbilityTabPage.Controls.Add(Me.CheckBox3)
        Me.AbilityTabPage.Controls.Add(Me.CheckBox4)
        Me.AbilityTabPage.Controls.Add(Me.AbilityDrawPanel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoScoreCaptionLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoScoreLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoComboCaptionLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoComboLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoHealCaptionLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoHealLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoGuardCaptionLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoGuardLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoJudgeCaptionLabel)
        Me.AbilityTabPage.Controls.Add(Me.AblInfoJudgeLabel)
        Me.AbilityTabPage.Location = New System.Drawing.Point(4, 22)
        Me.AbilityTabPage.Name = "AbilityTabPage"
        Me.AbilityTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.AbilityTabPage.Size = New System.Drawing.Size(632, 489)
        Me.AbilityTabPage.TabIndex = 2
        Me.AbilityTabPage.Text = "特技"
        Me.AbilityTabPage.UseVisualStyleBackColor = True
        '
        'AblChangeButton
        '
        Me.AblChangeButton.Location = New System.Drawing.Point(6, 6)
        Me.AblChangeButton.Name = "AblChangeButton"
        Me.AblChangeButton.Size = New System.Drawing.Size(90, 23)
        Me.AblChangeButton.TabIndex = 0
        Me.AblChangeButton.Text = "アイドル別"
        Me.AblChangeButton.UseVisualStyleBackColor = True
        '
        'ScaleCaptionLabel
        '
        Me.ScaleCaptionLabel.AutoSize = True
        Me.ScaleCaptionLabel.Location = New System.Drawing.Point(104, 11)
        Me.ScaleCaptionLabel.Name = "ScaleCaptionLabel"
        Me.ScaleCaptionLabel.Size = New System.Drawing.Size(25, 12)
        Me.ScaleCaptionLabel.TabIndex = 1
        Me.ScaleCaptionLabel.Text = "倍率"
        '
        'ScaleNumericUpDown
        '
        Me.ScaleNumericUpDown.DecimalPlaces = 1
        Me.ScaleNumericUpDown.Location = New System.Drawing.Point(134, 8)
        Me.ScaleNumericUpDown.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ScaleNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ScaleNumericUpDown.Name = "ScaleNumericUpDown"
        Me.ScaleNumericUpDown.Size = New System.Drawing.Size(50, 19)
        Me.ScaleNumericUpDown.TabIndex = 2
        Me.ScaleNumericUpDown.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'AbilityDrawCaptionLabel
        '
        Me.AbilityDrawCaptionLabel.AutoSize = True
        Me.AbilityDrawCaptionLabel.Location = New System.Drawing.Point(196, 11)
        Me.AbilityDrawCaptionLabel.Name = "AbilityDrawCaptionLabel"
        Me.AbilityDrawCaptionLabel.Size = New System.Drawing.Size(61, 12)
        Me.AbilityDrawCaptionLabel.TabIndex = 3
        Me.AbilityDrawCaptionLabel.Text = "特技ラベル"
        '
        'AvilityLabelDrawCheckBox
        '
        Me.AvilityLabelDrawCheckBox.AutoSize = True
        Me.AvilityLabelDrawCheckBox.Location = New System.Drawing.Point(262, 10)
        Me.AvilityLabelDrawCheckBox.Name = "AvilityLabelDrawCheckBox"
        Me.AvilityLabelDrawCheckBox.Size = New System.Drawing.Size(40, 16)
        Me.AvilityLabelDrawCheckBox.TabIndex = 4
        Me.AvilityLabelDrawCheckBox.Text = "表示"
        Me.AvilityLabelDrawCheckBox.ThreeState = True
        Me.AvilityLabelDrawCheckBox.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(318, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(49, 12)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "表示内容"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(372, 10)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(40, 16)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "名前"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(428, 10)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(28, 16)
        Me.CheckBox2.TabIndex = 7
        Me.CheckBox2.Text = "Lv"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(472, 10)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(40, 16)
        Me.CheckBox3.TabIndex = 8
        Me.CheckBox3.Text = "確率"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(528, 10)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(40, 16)
        Me.CheckBox4.TabIndex = 9
        Me.CheckBox4.Text = "時間"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'AbilityDrawPanel
        '
        Me.AbilityDrawPanel.AutoScroll = True
        Me.AbilityDrawPanel.Controls.Add(Me.AblIDolPictureBox)
        Me.AbilityDrawPanel.Controls.Add(Me.AblTgtPictureBox)
        Me.AbilityDrawPanel.Controls.Add(Me.AblLifePictureBox)
        Me.AbilityDrawPanel.Location = New System.Drawing.Point(6, 35)
        Me.AbilityDrawPanel.Name = "AbilityDrawPanel"
        Me.AbilityDrawPanel.Size = New System.Drawing.Size(620, 142)
        Me.AbilityDrawPanel.TabIndex = 10
        '
        'AblIDolPictureBox
        '
        Me.AblIDolPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.AblIDolPictureBox.Name = "AblIDolPictureBox"
        Me.AblIDolPictureBox.Size = New System.Drawing.Size(560, 120)
        Me.AblIDolPictureBox.TabIndex = 0
        Me.AblIDolPictureBox.TabStop = False
        '
        'AblTgtPictureBox
        '
        Me.AblTgtPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.AblTgtPictureBox.Name = "AblTgtPictureBox"
        Me.AblTgtPictureBox.Size = New System.Drawing.Size(560, 120)
        Me.AblTgtPictureBox.TabIndex = 1
        Me.AblTgtPictureBox.TabStop = False
        Me.AblTgtPictureBox.Visible = False
        '
        'AblLifePictureBox
        '
        Me.AblLifePictureBox.Location = New System.Drawing.Point(0, 0)
        Me.AblLifePictureBox.Name = "AblLifePictureBox"
        Me.AblLifePictureBox.Size = New System.Drawing.Size(600, 120)
        Me.AblLifePictureBox.TabIndex = 2
        Me.AblLifePictureBox.TabStop = False
        Me.AblLifePictureBox.Visible = False
        '
        'AblInfoScoreCaptionLabel
        '
        Me.AblInfoScoreCaptionLabel.Location = New System.Drawing.Point(6, 186)
        Me.AblInfoScoreCaptionLabel.Name = "AblInfoScoreCaptionLabel"
        Me.AblInfoScoreCaptionLabel.Size = New System.Drawing.Size(70, 18)
        Me.AblInfoScoreCaptionLabel.TabIndex = 11
        Me.AblInfoScoreCaptionLabel.Text = "スコア"
        '
        'AblInfoScoreLabel
        '
        Me.AblInfoScoreLabel.AutoSize = True
        Me.AblInfoScoreLabel.Location = New System.Drawing.Point(82, 189)
        Me.AblInfoScoreLabel.Name = "AblInfoScoreLabel"
        Me.AblInfoScoreLabel.Size = New System.Drawing.Size(85, 12)
        Me.AblInfoScoreLabel.TabIndex = 12
        Me.AblInfoScoreLabel.Text = "スコアアップ系"
        '
        'AblInfoComboCaptionLabel
        '
        Me.AblInfoComboCaptionLabel.Location = New System.Drawing.Point(6, 210)
        Me.AblInfoComboCaptionLabel.Name = "AblInfoComboCaptionLabel"
        Me.AblInfoComboCaptionLabel.Size = New System.Drawing.Size(70, 18)
        Me.AblInfoComboCaptionLabel.TabIndex = 13
        Me.AblInfoComboCaptionLabel.Text = "コンボ"
        '
        'AblInfoComboLabel
        '
        Me.AblInfoComboLabel.AutoSize = True
        Me.AblInfoComboLabel.Location = New System.Drawing.Point(82, 213)
        Me.AblInfoComboLabel.Name = "AblInfoComboLabel"
        Me.AblInfoComboLabel.Size = New System.Drawing.Size(97, 12)
        Me.AblInfoComboLabel.TabIndex = 14
        Me.AblInfoComboLabel.Text = "コンボボーナス系"
        '
        'AblInfoHealCaptionLabel
        '
        Me.AblInfoHealCaptionLabel.Location = New System.Drawing.Point(6, 234)
        Me.AblInfoHealCaptionLabel.Name = "AblInfoHealCaptionLabel"
        Me.AblInfoHealCaptionLabel.Size = New System.Drawing.Size(70, 18)
        Me.AblInfoHealCaptionLabel.TabIndex = 15
        Me.AblInfoHealCaptionLabel.Text = "回復"
        '
        'AblInfoHealLabel
        '
        Me.AblInfoHealLabel.AutoSize = True
        Me.AblInfoHealLabel.Location = New System.Drawing.Point(82, 237)
        Me.AblInfoHealLabel.Name = "AblInfoHealLabel"
        Me.AblInfoHealLabel.Size = New System.Drawing.Size(61, 12)
        Me.AblInfoHealLabel.TabIndex = 16
        Me.AblInfoHealLabel.Text = "ライフ回復"
        '
        'AblInfoGuardCaptionLabel
        '
        Me.AblInfoGuardCaptionLabel.Location = New System.Drawing.Point(6, 258)
        Me.AblInfoGuardCaptionLabel.Name = "AblInfoGuardCaptionLabel"
        Me.AblInfoGuardCaptionLabel.Size = New System.Drawing.Size(70, 18)
        Me.AblInfoGuardCaptionLabel.TabIndex = 17
        Me.AblInfoGuardCaptionLabel.Text = "ガード"
        '
        'AblInfoGuardLabel
        '
        Me.AblInfoGuardLabel.AutoSize = True
        Me.AblInfoGuardLabel.Location = New System.Drawing.Point(82, 261)
        Me.AblInfoGuardLabel.Name = "AblInfoGuardLabel"
        Me.AblInfoGuardLabel.Size = New System.Drawing.Size(85, 12)
        Me.AblInfoGuardLabel.TabIndex = 18
        Me.AblInfoGuardLabel.Text = "ダメージガード"
        '
        'AblInfoJudgeCaptionLabel
        '
        Me.AblInfoJudgeCaptionLabel.Location = New System.Drawing.Point(6, 282)
        Me.AblInfoJudgeCaptionLabel.Name = "AblInfoJudgeCaptionLabel"
        Me.AblInfoJudgeCaptionLabel.Size = New System.Drawing.Size(70, 18)
        Me.AblInfoJudgeCaptionLabel.TabIndex = 19
        Me.AblInfoJudgeCaptionLabel.Text = "判定"
        '
        'AblInfoJudgeLabel
        '
        Me.AblInfoJudgeLabel.AutoSize = True
        Me.AblInfoJudgeLabel.Location = New System.Drawing.Point(82, 285)
        Me.AblInfoJudgeLabel.Name = "AblInfoJudgeLabel"
        Me.AblInfoJudgeLabel.Size = New System.Drawing.Size(121, 12)
        Me.AblInfoJudgeLabel.TabIndex = 20
        Me.AblInfoJudgeLabel.Text = "判定強化・コンボ継続"
        '
        'UnitTabPage
        '
        Me.UnitTabPage.Controls.Add(Me.FavoriteDataGridView)
        Me.UnitTabPage.Location = New System.Drawing.Point(4, 22)
        Me.UnitTabPage.Name = "UnitTabPage"
        Me.UnitTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.UnitTabPage.Size = New System.Drawing.Size(632, 489)
        Me.UnitTabPage.TabIndex = 3
        Me.UnitTabPage.Text = "ユニット"
        Me.UnitTabPage.UseVisualStyleBackColor = True
        '
        'FavoriteDataGridView
        '
        Me.FavoriteDataGridView.AllowUserToAddRows = False
        Me.FavoriteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FavoriteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FavMember, Me.DataGridViewButtonColumn1, Me.FavRemove, Me.FavUnitName, Me.FavCenter, Me.FavCenterType, Me.Column1, Me.FavSecond, Me.FavSecondType, Me.Column2, Me.FavThird, Me.FavThirdType, Me.Column3, Me.FavFourth, Me.FavFourthType, Me.Column4, Me.FavFifth, Me.FavFifthType, Me.Column5, Me.FavGuest, Me.FavGuestType, Me.Column6})
        Me.FavoriteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FavoriteDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.FavoriteDataGridView.Name = "FavoriteDataGridView"
        Me.FavoriteDataGridView.RowTemplate.Height = 21
        Me.FavoriteDataGridView.Size = New System.Drawing.Size(626, 483)
        Me.FavoriteDataGridView.TabIndex = 0
        '
        'FavMember
        '
        FavoriteButtonStyle1.NullValue = "設定"
        Me.FavMember.DefaultCellStyle = FavoriteButtonStyle1
        Me.FavMember.HeaderText = "呼出"
        Me.FavMember.Name = "FavMember"
        Me.FavMember.ReadOnly = True
        Me.FavMember.Width = 40
        '
        'DataGridViewButtonColumn1
        '
        FavoriteButtonStyle2.NullValue = "保存"
        Me.DataGridViewButtonColumn1.DefaultCellStyle = FavoriteButtonStyle2
        Me.DataGridViewButtonColumn1.HeaderText = "保存"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Width = 40
        '
        'FavRemove
        '
        FavoriteButtonStyle3.NullValue = "解散"
        Me.FavRemove.DefaultCellStyle = FavoriteButtonStyle3
        Me.FavRemove.HeaderText = "解散"
        Me.FavRemove.Name = "FavRemove"
        Me.FavRemove.ReadOnly = True
        Me.FavRemove.Width = 40
        '
        'FavUnitName
        '
        Me.FavUnitName.HeaderText = "ユニット名"
        Me.FavUnitName.Name = "FavUnitName"
        Me.FavUnitName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavUnitName.Width = 100
        '
        'FavCenter
        '
        Me.FavCenter.HeaderText = "センター"
        Me.FavCenter.Name = "FavCenter"
        Me.FavCenter.ReadOnly = True
        Me.FavCenter.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavCenter.Width = 110
        '
        'FavCenterType
        '
        Me.FavCenterType.HeaderText = "タイプ"
        Me.FavCenterType.Name = "FavCenterType"
        Me.FavCenterType.ReadOnly = True
        Me.FavCenterType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavCenterType.Width = 60
        '
        'Column1
        '
        Me.Column1.HeaderText = "レア"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 40
        '
        'FavSecond
        '
        Me.FavSecond.HeaderText = "二番手"
        Me.FavSecond.Name = "FavSecond"
        Me.FavSecond.ReadOnly = True
        Me.FavSecond.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavSecond.Width = 110
        '
        'FavSecondType
        '
        Me.FavSecondType.HeaderText = "タイプ"
        Me.FavSecondType.Name = "FavSecondType"
        Me.FavSecondType.ReadOnly = True
        Me.FavSecondType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavSecondType.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "レア"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 40
        '
        'FavThird
        '
        Me.FavThird.HeaderText = "三番手"
        Me.FavThird.Name = "FavThird"
        Me.FavThird.ReadOnly = True
        Me.FavThird.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavThird.Width = 110
        '
        'FavThirdType
        '
        Me.FavThirdType.HeaderText = "タイプ"
        Me.FavThirdType.Name = "FavThirdType"
        Me.FavThirdType.ReadOnly = True
        Me.FavThirdType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavThirdType.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "レア"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 40
        '
        'FavFourth
        '
        Me.FavFourth.HeaderText = "四番手"
        Me.FavFourth.Name = "FavFourth"
        Me.FavFourth.ReadOnly = True
        Me.FavFourth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavFourth.Width = 110
        '
        'FavFourthType
        '
        Me.FavFourthType.HeaderText = "タイプ"
        Me.FavFourthType.Name = "FavFourthType"
        Me.FavFourthType.ReadOnly = True
        Me.FavFourthType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavFourthType.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "レア"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 40
        '
        'FavFifth
        '
        Me.FavFifth.HeaderText = "五番手"
        Me.FavFifth.Name = "FavFifth"
        Me.FavFifth.ReadOnly = True
        Me.FavFifth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavFifth.Width = 110
        '
        'FavFifthType
        '
        Me.FavFifthType.HeaderText = "タイプ"
        Me.FavFifthType.Name = "FavFifthType"
        Me.FavFifthType.ReadOnly = True
        Me.FavFifthType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavFifthType.Width = 60
        '
        'Column5
        '
        Me.Column5.HeaderText = "レア"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 40
        '
        'FavGuest
        '
        Me.FavGuest.HeaderText = "ゲスト"
        Me.FavGuest.Name = "FavGuest"
        Me.FavGuest.ReadOnly = True
        Me.FavGuest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavGuest.Width = 110
        '
        'FavGuestType
        '
        Me.FavGuestType.HeaderText = "タイプ"
        Me.FavGuestType.Name = "FavGuestType"
        Me.FavGuestType.ReadOnly = True
        Me.FavGuestType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FavGuestType.Width = 60
        '
        'Column6
        '
        Me.Column6.HeaderText = "レア"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 40
        '
        'AutoFormationTabPage
        '
        Me.AutoFormationTabPage.Controls.Add(Me.AutoFormationCaptionLabel)
        Me.AutoFormationTabPage.Controls.Add(Me.AutoFormationOptionBox)
        Me.AutoFormationTabPage.Controls.Add(Me.AutoFormationStartButton)
        Me.AutoFormationTabPage.Controls.Add(Me.AutoFormationProgressBar)
        Me.AutoFormationTabPage.Controls.Add(Me.DebugAutoFButton)
        Me.AutoFormationTabPage.Controls.Add(Me.TestCountCaptionLabel)
        Me.AutoFormationTabPage.Controls.Add(Me.TestCountLabel)
        Me.AutoFormationTabPage.Controls.Add(Me.TestTimeCaptionLabel)
        Me.AutoFormationTabPage.Controls.Add(Me.TestTimeLabel)
        Me.AutoFormationTabPage.Controls.Add(Me.EvaluationCaptionLabel)
        Me.AutoFormationTabPage.Controls.Add(Me.EvaluationValueLabel)
        Me.AutoFormationTabPage.Controls.Add(Me.AutoFormationDataGridView)
        Me.AutoFormationTabPage.Location = New System.Drawing.Point(4, 22)
        Me.AutoFormationTabPage.Name = "AutoFormationTabPage"
        Me.AutoFormationTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.AutoFormationTabPage.Size = New System.Drawing.Size(632, 489)
        Me.AutoFormationTabPage.TabIndex = 4
        Me.AutoFormationTabPage.Text = "自動編成"
        Me.AutoFormationTabPage.UseVisualStyleBackColor = True
        '
        'AutoFormationCaptionLabel
        '
        Me.AutoFormationCaptionLabel.AutoSize = True
        Me.AutoFormationCaptionLabel.Location = New System.Drawing.Point(6, 6)
        Me.AutoFormationCaptionLabel.Name = "AutoFormationCaptionLabel"
        Me.AutoFormationCaptionLabel.Size = New System.Drawing.Size(349, 12)
        Me.AutoFormationCaptionLabel.TabIndex = 0
        Me.AutoFormationCaptionLabel.Text = "メンバー欄の設定をもとに、所持アイドルから編成を探します。"
        '
        'AutoFormationCenterCheckBox
        '
        Me.AutoFormationCenterCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationCenterCheckBox.AutoSize = True
        Me.AutoFormationCenterCheckBox.Location = New System.Drawing.Point(3, 5)
        Me.AutoFormationCenterCheckBox.Name = "AutoFormationCenterCheckBox"
        Me.AutoFormationCenterCheckBox.Size = New System.Drawing.Size(88, 16)
        Me.AutoFormationCenterCheckBox.TabIndex = 0
        Me.AutoFormationCenterCheckBox.Text = "センター固定"
        Me.AutoFormationCenterCheckBox.UseVisualStyleBackColor = True
        '
        'AutoFormationGuestHoldCheckBox
        '
        Me.AutoFormationGuestHoldCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationGuestHoldCheckBox.AutoSize = True
        Me.AutoFormationGuestHoldCheckBox.Location = New System.Drawing.Point(205, 5)
        Me.AutoFormationGuestHoldCheckBox.Name = "AutoFormationGuestHoldCheckBox"
        Me.AutoFormationGuestHoldCheckBox.Size = New System.Drawing.Size(76, 16)
        Me.AutoFormationGuestHoldCheckBox.TabIndex = 1
        Me.AutoFormationGuestHoldCheckBox.Text = "ゲスト固定"
        Me.AutoFormationGuestHoldCheckBox.UseVisualStyleBackColor = True
        '
        'AutoFormationGuestCheckBox
        '
        Me.AutoFormationGuestCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationGuestCheckBox.AutoSize = True
        Me.AutoFormationGuestCheckBox.Location = New System.Drawing.Point(407, 5)
        Me.AutoFormationGuestCheckBox.Name = "AutoFormationGuestCheckBox"
        Me.AutoFormationGuestCheckBox.Size = New System.Drawing.Size(100, 16)
        Me.AutoFormationGuestCheckBox.TabIndex = 2
        Me.AutoFormationGuestCheckBox.Text = "ゲスト効果なし"
        Me.AutoFormationGuestCheckBox.UseVisualStyleBackColor = True
        '
        'AutoFormationHealCheckBox
        '
        Me.AutoFormationHealCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationHealCheckBox.AutoSize = True
        Me.AutoFormationHealCheckBox.Location = New System.Drawing.Point(3, 25)
        Me.AutoFormationHealCheckBox.Name = "AutoFormationHealCheckBox"
        Me.AutoFormationHealCheckBox.Size = New System.Drawing.Size(124, 16)
        Me.AutoFormationHealCheckBox.TabIndex = 3
        Me.AutoFormationHealCheckBox.Text = "ライフ回復を入れる"
        Me.AutoFormationHealCheckBox.UseVisualStyleBackColor = True
        '
        'AutoFormationGuardCheckBox
        '
        Me.AutoFormationGuardCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationGuardCheckBox.AutoSize = True
        Me.AutoFormationGuardCheckBox.Location = New System.Drawing.Point(205, 25)
        Me.AutoFormationGuardCheckBox.Name = "AutoFormationGuardCheckBox"
        Me.AutoFormationGuardCheckBox.Size = New System.Drawing.Size(148, 16)
        Me.AutoFormationGuardCheckBox.TabIndex = 4
        Me.AutoFormationGuardCheckBox.Text = "ダメージガードを入れる"
        Me.AutoFormationGuardCheckBox.UseVisualStyleBackColor = True
        '
        'AutoFormationIgnoreSkillCheckBox
        '
        Me.AutoFormationIgnoreSkillCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationIgnoreSkillCheckBox.AutoSize = True
        Me.AutoFormationIgnoreSkillCheckBox.Location = New System.Drawing.Point(407, 25)
        Me.AutoFormationIgnoreSkillCheckBox.Name = "AutoFormationIgnoreSkillCheckBox"
        Me.AutoFormationIgnoreSkillCheckBox.Size = New System.Drawing.Size(76, 16)
        Me.AutoFormationIgnoreSkillCheckBox.TabIndex = 5
        Me.AutoFormationIgnoreSkillCheckBox.Text = "特技を無視"
        Me.AutoFormationIgnoreSkillCheckBox.UseVisualStyleBackColor = True
        '
        'AutoFormationSkillLvMaxBox
        '
        Me.AutoFormationSkillLvMaxBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationSkillLvMaxBox.AutoSize = True
        Me.AutoFormationSkillLvMaxBox.Location = New System.Drawing.Point(3, 45)
        Me.AutoFormationSkillLvMaxBox.Name = "AutoFormationSkillLvMaxBox"
        Me.AutoFormationSkillLvMaxBox.Size = New System.Drawing.Size(100, 16)
        Me.AutoFormationSkillLvMaxBox.TabIndex = 6
        Me.AutoFormationSkillLvMaxBox.Text = "特技Lv10で計算"
        Me.AutoFormationSkillLvMaxBox.UseVisualStyleBackColor = True
        '
        'AutoFormationPotentialSetBox
        '
        Me.AutoFormationPotentialSetBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationPotentialSetBox.AutoSize = True
        Me.AutoFormationPotentialSetBox.Location = New System.Drawing.Point(205, 45)
        Me.AutoFormationPotentialSetBox.Name = "AutoFormationPotentialSetBox"
        Me.AutoFormationPotentialSetBox.Size = New System.Drawing.Size(136, 16)
        Me.AutoFormationPotentialSetBox.TabIndex = 7
        Me.AutoFormationPotentialSetBox.Text = "ポテンシャル一括設定"
        Me.AutoFormationPotentialSetBox.UseVisualStyleBackColor = True
        '
        'AutoFormationIgnoreConceCheckBox
        '
        Me.AutoFormationIgnoreConceCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationIgnoreConceCheckBox.AutoSize = True
        Me.AutoFormationIgnoreConceCheckBox.Location = New System.Drawing.Point(407, 45)
        Me.AutoFormationIgnoreConceCheckBox.Name = "AutoFormationIgnoreConceCheckBox"
        Me.AutoFormationIgnoreConceCheckBox.Size = New System.Drawing.Size(160, 16)
        Me.AutoFormationIgnoreConceCheckBox.TabIndex = 8
        Me.AutoFormationIgnoreConceCheckBox.Text = "コンセントレーション除外"
        Me.AutoFormationIgnoreConceCheckBox.UseVisualStyleBackColor = True
        '
        'AutoFormationIgnoreOverloadBox
        '
        Me.AutoFormationIgnoreOverloadBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationIgnoreOverloadBox.AutoSize = True
        Me.AutoFormationIgnoreOverloadBox.Location = New System.Drawing.Point(3, 65)
        Me.AutoFormationIgnoreOverloadBox.Name = "AutoFormationIgnoreOverloadBox"
        Me.AutoFormationIgnoreOverloadBox.Size = New System.Drawing.Size(124, 16)
        Me.AutoFormationIgnoreOverloadBox.TabIndex = 9
        Me.AutoFormationIgnoreOverloadBox.Text = "オーバーロード無視"
        Me.AutoFormationIgnoreOverloadBox.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(205, 65)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(76, 16)
        Me.CheckBox6.TabIndex = 10
        Me.CheckBox6.Text = "多段階編成"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'AutoFormationMaxOverloadCaotionLabel
        '
        Me.AutoFormationMaxOverloadCaotionLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AutoFormationMaxOverloadCaotionLabel.AutoSize = True
        Me.AutoFormationMaxOverloadCaotionLabel.Location = New System.Drawing.Point(92, 87)
        Me.AutoFormationMaxOverloadCaotionLabel.Name = "AutoFormationMaxOverloadCaotionLabel"
        Me.AutoFormationMaxOverloadCaotionLabel.Size = New System.Drawing.Size(109, 12)
        Me.AutoFormationMaxOverloadCaotionLabel.TabIndex = 11
        Me.AutoFormationMaxOverloadCaotionLabel.Text = "オーバーロード上限"
        '
        'AutoFormationMaxOverloadUpDown
        '
        Me.AutoFormationMaxOverloadUpDown.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoFormationMaxOverloadUpDown.Location = New System.Drawing.Point(205, 83)
        Me.AutoFormationMaxOverloadUpDown.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.AutoFormationMaxOverloadUpDown.Name = "AutoFormationMaxOverloadUpDown"
        Me.AutoFormationMaxOverloadUpDown.Size = New System.Drawing.Size(50, 19)
        Me.AutoFormationMaxOverloadUpDown.TabIndex = 12
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationCenterCheckBox, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationGuestHoldCheckBox, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationGuestCheckBox, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationHealCheckBox, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationGuardCheckBox, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationIgnoreSkillCheckBox, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationSkillLvMaxBox, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationPotentialSetBox, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationIgnoreConceCheckBox, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationIgnoreOverloadBox, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.CheckBox6, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationMaxOverloadCaotionLabel, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.AutoFormationMaxOverloadUpDown, 1, 4)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 15)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 5
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(614, 104)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'AutoFormationOptionBox
        '
        Me.AutoFormationOptionBox.Controls.Add(Me.TableLayoutPanel8)
        Me.AutoFormationOptionBox.Location = New System.Drawing.Point(6, 24)
        Me.AutoFormationOptionBox.Name = "AutoFormationOptionBox"
        Me.AutoFormationOptionBox.Size = New System.Drawing.Size(620, 122)
        Me.AutoFormationOptionBox.TabIndex = 1
        Me.AutoFormationOptionBox.TabStop = False
        Me.AutoFormationOptionBox.Text = "オプション"
        '
        'AutoFormationStartButton
        '
        Me.AutoFormationStartButton.Location = New System.Drawing.Point(6, 152)
        Me.AutoFormationStartButton.Name = "AutoFormationStartButton"
        Me.AutoFormationStartButton.Size = New System.Drawing.Size(120, 23)
        Me.AutoFormationStartButton.TabIndex = 2
        Me.AutoFormationStartButton.Text = "自動編成開始"
        Me.AutoFormationStartButton.UseVisualStyleBackColor = True
        '
        'AutoFormationProgressBar
        '
        Me.AutoFormationProgressBar.Location = New System.Drawing.Point(132, 152)
        Me.AutoFormationProgressBar.Name = "AutoFormationProgressBar"
        Me.AutoFormationProgressBar.Size = New System.Drawing.Size(350, 23)
        Me.AutoFormationProgressBar.TabIndex = 3
        '
        'DebugAutoFButton
        '
        Me.DebugAutoFButton.Location = New System.Drawing.Point(488, 152)
        Me.DebugAutoFButton.Name = "DebugAutoFButton"
        Me.DebugAutoFButton.Size = New System.Drawing.Size(138, 23)
        Me.DebugAutoFButton.TabIndex = 4
        Me.DebugAutoFButton.Text = "編成評価タブを表示"
        Me.DebugAutoFButton.UseVisualStyleBackColor = True
        '
        'TestCountCaptionLabel
        '
        Me.TestCountCaptionLabel.AutoSize = True
        Me.TestCountCaptionLabel.Location = New System.Drawing.Point(6, 184)
        Me.TestCountCaptionLabel.Name = "TestCountCaptionLabel"
        Me.TestCountCaptionLabel.Size = New System.Drawing.Size(49, 12)
        Me.TestCountCaptionLabel.TabIndex = 5
        Me.TestCountCaptionLabel.Text = "試行回数"
        '
        'TestCountLabel
        '
        Me.TestCountLabel.AutoSize = True
        Me.TestCountLabel.Location = New System.Drawing.Point(62, 184)
        Me.TestCountLabel.Name = "TestCountLabel"
        Me.TestCountLabel.Size = New System.Drawing.Size(7, 12)
        Me.TestCountLabel.TabIndex = 6
        Me.TestCountLabel.Text = "0"
        '
        'TestTimeCaptionLabel
        '
        Me.TestTimeCaptionLabel.AutoSize = True
        Me.TestTimeCaptionLabel.Location = New System.Drawing.Point(156, 184)
        Me.TestTimeCaptionLabel.Name = "TestTimeCaptionLabel"
        Me.TestTimeCaptionLabel.Size = New System.Drawing.Size(49, 12)
        Me.TestTimeCaptionLabel.TabIndex = 7
        Me.TestTimeCaptionLabel.Text = "所要時間"
        '
        'TestTimeLabel
        '
        Me.TestTimeLabel.AutoSize = True
        Me.TestTimeLabel.Location = New System.Drawing.Point(212, 184)
        Me.TestTimeLabel.Name = "TestTimeLabel"
        Me.TestTimeLabel.Size = New System.Drawing.Size(19, 12)
        Me.TestTimeLabel.TabIndex = 8
        Me.TestTimeLabel.Text = "0秒"
        '
        'EvaluationCaptionLabel
        '
        Me.EvaluationCaptionLabel.AutoSize = True
        Me.EvaluationCaptionLabel.Location = New System.Drawing.Point(306, 184)
        Me.EvaluationCaptionLabel.Name = "EvaluationCaptionLabel"
        Me.EvaluationCaptionLabel.Size = New System.Drawing.Size(37, 12)
        Me.EvaluationCaptionLabel.TabIndex = 9
        Me.EvaluationCaptionLabel.Text = "評価値"
        '
        'EvaluationValueLabel
        '
        Me.EvaluationValueLabel.AutoSize = True
        Me.EvaluationValueLabel.Location = New System.Drawing.Point(350, 184)
        Me.EvaluationValueLabel.Name = "EvaluationValueLabel"
        Me.EvaluationValueLabel.Size = New System.Drawing.Size(7, 12)
        Me.EvaluationValueLabel.TabIndex = 10
        Me.EvaluationValueLabel.Text = "0"
        '
        'AutoFormationDataGridView
        '
        Me.AutoFormationDataGridView.AllowUserToAddRows = False
        Me.AutoFormationDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AutoFormationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14})
        Me.AutoFormationDataGridView.Location = New System.Drawing.Point(6, 202)
        Me.AutoFormationDataGridView.Name = "AutoFormationDataGridView"
        Me.AutoFormationDataGridView.ReadOnly = True
        Me.AutoFormationDataGridView.RowTemplate.Height = 21
        Me.AutoFormationDataGridView.Size = New System.Drawing.Size(620, 281)
        Me.AutoFormationDataGridView.TabIndex = 11
        '
        'Column7
        '
        Me.Column7.HeaderText = "適用"
        Me.Column7.Name = "Column7"
        Me.Column7.Text = "適用"
        Me.Column7.UseColumnTextForButtonValue = True
        Me.Column7.Width = 40
        '
        'Column8
        '
        Me.Column8.HeaderText = "評価値"
        Me.Column8.Name = "Column8"
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 60
        '
        'Column9
        '
        Me.Column9.HeaderText = "センター"
        Me.Column9.Name = "Column9"
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 80
        '
        'Column10
        '
        Me.Column10.HeaderText = "二番手"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 80
        '
        'Column11
        '
        Me.Column11.HeaderText = "三番手"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 80
        '
        'Column12
        '
        Me.Column12.HeaderText = "四番手"
        Me.Column12.Name = "Column12"
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 80
        '
        'Column13
        '
        Me.Column13.HeaderText = "五番手"
        Me.Column13.Name = "Column13"
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column13.Width = 80
        '
        'Column14
        '
        Me.Column14.HeaderText = "ゲスト"
        Me.Column14.Name = "Column14"
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column14.Width = 80
        '
        'DataEditTabPage
        '
        Me.DataEditTabPage.Controls.Add(Me.UpdateBox)
        Me.DataEditTabPage.Controls.Add(Me.OtherSettingBox)
        Me.DataEditTabPage.Controls.Add(Me.AddIdolBox)
        Me.DataEditTabPage.Location = New System.Drawing.Point(4, 22)
        Me.DataEditTabPage.Name = "DataEditTabPage"
        Me.DataEditTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DataEditTabPage.Size = New System.Drawing.Size(632, 489)
        Me.DataEditTabPage.TabIndex = 6
        Me.DataEditTabPage.Text = "データ編集"
        Me.DataEditTabPage.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 23)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(73, 12)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "データ更新日"
        '
        'DBTime
        '
        Me.DBTime.AutoSize = True
        Me.DBTime.Location = New System.Drawing.Point(90, 23)
        Me.DBTime.Name = "DBTime"
        Me.DBTime.Size = New System.Drawing.Size(7, 12)
        Me.DBTime.TabIndex = 1
        Me.DBTime.Text = "-"
        '
        'DBUpdate
        '
        Me.DBUpdate.Location = New System.Drawing.Point(6, 44)
        Me.DBUpdate.Name = "DBUpdate"
        Me.DBUpdate.Size = New System.Drawing.Size(120, 23)
        Me.DBUpdate.TabIndex = 2
        Me.DBUpdate.Text = "データ更新"
        Me.DBUpdate.UseVisualStyleBackColor = True
        '
        'UpdateBox
        '
        Me.UpdateBox.Controls.Add(Me.Label66)
        Me.UpdateBox.Controls.Add(Me.DBTime)
        Me.UpdateBox.Controls.Add(Me.DBUpdate)
        Me.UpdateBox.Location = New System.Drawing.Point(6, 6)
        Me.UpdateBox.Name = "UpdateBox"
        Me.UpdateBox.Size = New System.Drawing.Size(300, 96)
        Me.UpdateBox.TabIndex = 0
        Me.UpdateBox.TabStop = False
        Me.UpdateBox.Text = "データベース"
        '
        'OneMissCheckBox
        '
        Me.OneMissCheckBox.AutoSize = True
        Me.OneMissCheckBox.Location = New System.Drawing.Point(8, 19)
        Me.OneMissCheckBox.Name = "OneMissCheckBox"
        Me.OneMissCheckBox.Size = New System.Drawing.Size(160, 16)
        Me.OneMissCheckBox.TabIndex = 0
        Me.OneMissCheckBox.Text = "1ミスで計算 (ノーツ番号)"
        Me.OneMissCheckBox.UseVisualStyleBackColor = True
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Enabled = False
        Me.NumericUpDown14.Location = New System.Drawing.Point(200, 17)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(100, 19)
        Me.NumericUpDown14.TabIndex = 1
        '
        'OverSupportCheckBox
        '
        Me.OverSupportCheckBox.AutoSize = True
        Me.OverSupportCheckBox.Location = New System.Drawing.Point(8, 45)
        Me.OverSupportCheckBox.Name = "OverSupportCheckBox"
        Me.OverSupportCheckBox.Size = New System.Drawing.Size(112, 16)
        Me.OverSupportCheckBox.TabIndex = 2
        Me.OverSupportCheckBox.Text = "サポート値を指定"
        Me.OverSupportCheckBox.UseVisualStyleBackColor = True
        '
        'OverSupportNumericUpDown
        '
        Me.OverSupportNumericUpDown.Enabled = False
        Me.OverSupportNumericUpDown.Location = New System.Drawing.Point(200, 43)
        Me.OverSupportNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.OverSupportNumericUpDown.Name = "OverSupportNumericUpDown"
        Me.OverSupportNumericUpDown.Size = New System.Drawing.Size(100, 19)
        Me.OverSupportNumericUpDown.TabIndex = 3
        '
        'WindowPositionHold
        '
        Me.WindowPositionHold.AutoSize = True
        Me.WindowPositionHold.Location = New System.Drawing.Point(8, 71)
        Me.WindowPositionHold.Name = "WindowPositionHold"
        Me.WindowPositionHold.Size = New System.Drawing.Size(196, 16)
        Me.WindowPositionHold.TabIndex = 4
        Me.WindowPositionHold.Text = "ウィンドウの位置とサイズを保持"
        Me.WindowPositionHold.UseVisualStyleBackColor = True
        '
        'WinSizeLabel
        '
        Me.WinSizeLabel.AutoSize = True
        Me.WinSizeLabel.Location = New System.Drawing.Point(230, 73)
        Me.WinSizeLabel.Name = "WinSizeLabel"
        Me.WinSizeLabel.Size = New System.Drawing.Size(1, 12)
        Me.WinSizeLabel.TabIndex = 5
        Me.WinSizeLabel.Text = ""
        Me.WinSizeLabel.Visible = False
        '
        'WinPosLabel
        '
        Me.WinPosLabel.AutoSize = True
        Me.WinPosLabel.Location = New System.Drawing.Point(260, 73)
        Me.WinPosLabel.Name = "WinPosLabel"
        Me.WinPosLabel.Size = New System.Drawing.Size(1, 12)
        Me.WinPosLabel.TabIndex = 6
        Me.WinPosLabel.Text = ""
        Me.WinPosLabel.Visible = False
        '
        'OtherSettingBox
        '
        Me.OtherSettingBox.Controls.Add(Me.OneMissCheckBox)
        Me.OtherSettingBox.Controls.Add(Me.NumericUpDown14)
        Me.OtherSettingBox.Controls.Add(Me.OverSupportCheckBox)
        Me.OtherSettingBox.Controls.Add(Me.OverSupportNumericUpDown)
        Me.OtherSettingBox.Controls.Add(Me.WindowPositionHold)
        Me.OtherSettingBox.Controls.Add(Me.WinSizeLabel)
        Me.OtherSettingBox.Controls.Add(Me.WinPosLabel)
        Me.OtherSettingBox.Location = New System.Drawing.Point(312, 6)
        Me.OtherSettingBox.Name = "OtherSettingBox"
        Me.OtherSettingBox.Size = New System.Drawing.Size(314, 96)
        Me.OtherSettingBox.TabIndex = 1
        Me.OtherSettingBox.TabStop = False
        Me.OtherSettingBox.Text = "その他の設定"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(8, 24)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(73, 12)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "レアリティ *"
        '
        'AddIdol_RarityComboBox
        '
        Me.AddIdol_RarityComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddIdol_RarityComboBox.FormattingEnabled = True
        Me.AddIdol_RarityComboBox.Items.AddRange(New Object() {"SSR", "SR", "R", "N"})
        Me.AddIdol_RarityComboBox.Location = New System.Drawing.Point(88, 20)
        Me.AddIdol_RarityComboBox.Name = "AddIdol_RarityComboBox"
        Me.AddIdol_RarityComboBox.Size = New System.Drawing.Size(112, 20)
        Me.AddIdol_RarityComboBox.TabIndex = 1
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(8, 51)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(49, 12)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "タイプ *"
        '
        'AddIdol_IdolTypeComboBox
        '
        Me.AddIdol_IdolTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddIdol_IdolTypeComboBox.FormattingEnabled = True
        Me.AddIdol_IdolTypeComboBox.Items.AddRange(New Object() {"キュート", "クール", "パッション"})
        Me.AddIdol_IdolTypeComboBox.Location = New System.Drawing.Point(88, 47)
        Me.AddIdol_IdolTypeComboBox.Name = "AddIdol_IdolTypeComboBox"
        Me.AddIdol_IdolTypeComboBox.Size = New System.Drawing.Size(112, 20)
        Me.AddIdol_IdolTypeComboBox.TabIndex = 3
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(8, 78)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(37, 12)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "肩書き"
        '
        'AddIdol_NickNameTextBox
        '
        Me.AddIdol_NickNameTextBox.Location = New System.Drawing.Point(88, 74)
        Me.AddIdol_NickNameTextBox.Name = "AddIdol_NickNameTextBox"
        Me.AddIdol_NickNameTextBox.Size = New System.Drawing.Size(112, 19)
        Me.AddIdol_NickNameTextBox.TabIndex = 5
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(8, 105)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(37, 12)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "名前 *"
        '
        'AddIdol_IdolNameTextBox
        '
        Me.AddIdol_IdolNameTextBox.Location = New System.Drawing.Point(88, 101)
        Me.AddIdol_IdolNameTextBox.Name = "AddIdol_IdolNameTextBox"
        Me.AddIdol_IdolNameTextBox.Size = New System.Drawing.Size(112, 19)
        Me.AddIdol_IdolNameTextBox.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "フリガナ"
        '
        'AddIdol_KanaTextBox
        '
        Me.AddIdol_KanaTextBox.Location = New System.Drawing.Point(88, 128)
        Me.AddIdol_KanaTextBox.Name = "AddIdol_KanaTextBox"
        Me.AddIdol_KanaTextBox.Size = New System.Drawing.Size(112, 19)
        Me.AddIdol_KanaTextBox.TabIndex = 9
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(8, 159)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(37, 12)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "所持数"
        '
        'AddIdol_IdolNumNumericUpDown
        '
        Me.AddIdol_IdolNumNumericUpDown.Location = New System.Drawing.Point(88, 155)
        Me.AddIdol_IdolNumNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.AddIdol_IdolNumNumericUpDown.Name = "AddIdol_IdolNumNumericUpDown"
        Me.AddIdol_IdolNumNumericUpDown.Size = New System.Drawing.Size(112, 19)
        Me.AddIdol_IdolNumNumericUpDown.TabIndex = 11
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(8, 186)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 12)
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "ボイス"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"-", "あり"})
        Me.ComboBox8.Location = New System.Drawing.Point(88, 182)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox8.TabIndex = 13
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(8, 213)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(37, 12)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "ソロ曲"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"-", "あり"})
        Me.ComboBox9.Location = New System.Drawing.Point(88, 209)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox9.TabIndex = 15
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(8, 240)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(49, 12)
        Me.Label57.TabIndex = 16
        Me.Label57.Text = "入手区分"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"-", "限定", "イベント"})
        Me.ComboBox10.Location = New System.Drawing.Point(88, 236)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox10.TabIndex = 17
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(212, 24)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(37, 12)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "ライフ"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(292, 20)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown2.TabIndex = 19
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(212, 51)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(49, 12)
        Me.Label55.TabIndex = 20
        Me.Label55.Text = "ボーカル"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(292, 47)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown3.TabIndex = 21
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(212, 78)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(37, 12)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "ダンス"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(292, 74)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown4.TabIndex = 23
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(212, 105)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 12)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "ビジュアル"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(292, 101)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown5.TabIndex = 25
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(212, 132)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(61, 12)
        Me.Label54.TabIndex = 26
        Me.Label54.Text = "総アピール"
        '
        'NewIdolAplLabel
        '
        Me.NewIdolAplLabel.AutoSize = True
        Me.NewIdolAplLabel.Location = New System.Drawing.Point(292, 132)
        Me.NewIdolAplLabel.Name = "NewIdolAplLabel"
        Me.NewIdolAplLabel.Size = New System.Drawing.Size(7, 12)
        Me.NewIdolAplLabel.TabIndex = 27
        Me.NewIdolAplLabel.Text = "0"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(212, 159)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(73, 12)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "センター対象"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"", "全タイプ", "キュート", "クール", "パッション", "トリコロール", "Cuプリンセス", "Coプリンセス", "Paプリンセス"})
        Me.ComboBox3.Location = New System.Drawing.Point(292, 155)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox3.TabIndex = 29
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(212, 186)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 12)
        Me.Label39.TabIndex = 30
        Me.Label39.Text = "センター効果"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"全アピール", "ボーカル", "ダンス", "ビジュアル", "ライフ", "特技発動率"})
        Me.ComboBox4.Location = New System.Drawing.Point(292, 182)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox4.TabIndex = 31
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(212, 213)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 12)
        Me.Label38.TabIndex = 32
        Me.Label38.Text = "効果値(%)"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(292, 209)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown6.TabIndex = 33
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(416, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(37, 12)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "特技Lv"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(496, 20)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown7.TabIndex = 35
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(416, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 12)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "発動間隔(秒)"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(496, 47)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown8.TabIndex = 37
        Me.NumericUpDown8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(416, 78)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 12)
        Me.Label32.TabIndex = 38
        Me.Label32.Text = "確率"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"超高確率", "高確率", "中確率", "低確率", "超低確率"})
        Me.ComboBox5.Location = New System.Drawing.Point(496, 74)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox5.TabIndex = 39
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(416, 105)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 12)
        Me.Label28.TabIndex = 40
        Me.Label28.Text = "持続"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"かなりの間", "しばらくの間", "少しの間", "わずかな間", "一瞬の間"})
        Me.ComboBox6.Location = New System.Drawing.Point(496, 101)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox6.TabIndex = 41
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(416, 132)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(25, 12)
        Me.Label53.TabIndex = 42
        Me.Label53.Text = "特技"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"スコアアップ", "コンボボーナス", "オーバーロード", "ライフ回復", "ダメージガード", "判定強化", "コンボ継続", "キュートフォーカス", "クールフォーカス", "パッションフォーカス", "オールラウンド", "スキルブースト", "コンセントレーション"})
        Me.ComboBox7.Location = New System.Drawing.Point(496, 128)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox7.TabIndex = 43
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(416, 159)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(67, 12)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "特技効果(%)"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(496, 155)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown9.TabIndex = 45
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(416, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 12)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "第2効果(%)"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(496, 182)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(112, 19)
        Me.NumericUpDown1.TabIndex = 47
        '
        'AddIdolButton
        '
        Me.AddIdolButton.Location = New System.Drawing.Point(416, 263)
        Me.AddIdolButton.Name = "AddIdolButton"
        Me.AddIdolButton.Size = New System.Drawing.Size(96, 23)
        Me.AddIdolButton.TabIndex = 48
        Me.AddIdolButton.Text = "追加"
        Me.AddIdolButton.UseVisualStyleBackColor = True
        '
        'DelIdolButton
        '
        Me.DelIdolButton.Location = New System.Drawing.Point(516, 263)
        Me.DelIdolButton.Name = "DelIdolButton"
        Me.DelIdolButton.Size = New System.Drawing.Size(96, 23)
        Me.DelIdolButton.TabIndex = 49
        Me.DelIdolButton.Text = "削除"
        Me.DelIdolButton.UseVisualStyleBackColor = True
        '
        'AddIdolBox
        '
        Me.AddIdolBox.Controls.Add(Me.Label52)
        Me.AddIdolBox.Controls.Add(Me.AddIdol_RarityComboBox)
        Me.AddIdolBox.Controls.Add(Me.Label51)
        Me.AddIdolBox.Controls.Add(Me.AddIdol_IdolTypeComboBox)
        Me.AddIdolBox.Controls.Add(Me.Label50)
        Me.AddIdolBox.Controls.Add(Me.AddIdol_NickNameTextBox)
        Me.AddIdolBox.Controls.Add(Me.Label49)
        Me.AddIdolBox.Controls.Add(Me.AddIdol_IdolNameTextBox)
        Me.AddIdolBox.Controls.Add(Me.Label8)
        Me.AddIdolBox.Controls.Add(Me.AddIdol_KanaTextBox)
        Me.AddIdolBox.Controls.Add(Me.Label48)
        Me.AddIdolBox.Controls.Add(Me.AddIdol_IdolNumNumericUpDown)
        Me.AddIdolBox.Controls.Add(Me.Label47)
        Me.AddIdolBox.Controls.Add(Me.ComboBox8)
        Me.AddIdolBox.Controls.Add(Me.Label46)
        Me.AddIdolBox.Controls.Add(Me.ComboBox9)
        Me.AddIdolBox.Controls.Add(Me.Label57)
        Me.AddIdolBox.Controls.Add(Me.ComboBox10)
        Me.AddIdolBox.Controls.Add(Me.Label56)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown2)
        Me.AddIdolBox.Controls.Add(Me.Label55)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown3)
        Me.AddIdolBox.Controls.Add(Me.Label45)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown4)
        Me.AddIdolBox.Controls.Add(Me.Label44)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown5)
        Me.AddIdolBox.Controls.Add(Me.Label54)
        Me.AddIdolBox.Controls.Add(Me.NewIdolAplLabel)
        Me.AddIdolBox.Controls.Add(Me.Label42)
        Me.AddIdolBox.Controls.Add(Me.ComboBox3)
        Me.AddIdolBox.Controls.Add(Me.Label39)
        Me.AddIdolBox.Controls.Add(Me.ComboBox4)
        Me.AddIdolBox.Controls.Add(Me.Label38)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown6)
        Me.AddIdolBox.Controls.Add(Me.Label35)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown7)
        Me.AddIdolBox.Controls.Add(Me.Label25)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown8)
        Me.AddIdolBox.Controls.Add(Me.Label32)
        Me.AddIdolBox.Controls.Add(Me.ComboBox5)
        Me.AddIdolBox.Controls.Add(Me.Label28)
        Me.AddIdolBox.Controls.Add(Me.ComboBox6)
        Me.AddIdolBox.Controls.Add(Me.Label53)
        Me.AddIdolBox.Controls.Add(Me.ComboBox7)
        Me.AddIdolBox.Controls.Add(Me.Label34)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown9)
        Me.AddIdolBox.Controls.Add(Me.Label7)
        Me.AddIdolBox.Controls.Add(Me.NumericUpDown1)
        Me.AddIdolBox.Controls.Add(Me.AddIdolButton)
        Me.AddIdolBox.Controls.Add(Me.DelIdolButton)
        Me.AddIdolBox.Location = New System.Drawing.Point(6, 108)
        Me.AddIdolBox.Name = "AddIdolBox"
        Me.AddIdolBox.Size = New System.Drawing.Size(620, 296)
        Me.AddIdolBox.TabIndex = 2
        Me.AddIdolBox.TabStop = False
        Me.AddIdolBox.Text = "アイドル追加・削除 (* は必須、削除は一覧の選択行)"
        '
        'MusicListTabPage
        '
        Me.MusicListTabPage.Controls.Add(Me.MusicDataGridView)
        Me.MusicListTabPage.Location = New System.Drawing.Point(4, 22)
        Me.MusicListTabPage.Name = "MusicListTabPage"
        Me.MusicListTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.MusicListTabPage.Size = New System.Drawing.Size(606, 489)
        Me.MusicListTabPage.TabIndex = 3
        Me.MusicListTabPage.Text = "楽曲リスト"
        Me.MusicListTabPage.UseVisualStyleBackColor = True
        '
        'MusicDataGridView
        '
        Me.MusicDataGridView.AllowUserToAddRows = False
        Me.MusicDataGridView.AutoGenerateColumns = False
        Me.MusicDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MusicDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MusicTypeDataGridViewTextBoxColumn, Me.MusicTitleDataGridViewTextBoxColumn, Me.DebutLvDataGridViewTextBoxColumn, Me.DebutNoteDataGridViewTextBoxColumn, Me.RegularLvDataGridViewTextBoxColumn, Me.RegularNoteDataGridViewTextBoxColumn, Me.ProLvDataGridViewTextBoxColumn, Me.ProNoteDataGridViewTextBoxColumn, Me.MasterLvDataGridViewTextBoxColumn, Me.MasterNoteDataGridViewTextBoxColumn, Me.MasterPlusLvDataGridViewTextBoxColumn, Me.MasterPlusNoteDataGridViewTextBoxColumn, Me.PlayTimeDataGridViewTextBoxColumn})
        Me.MusicDataGridView.DataSource = Me.MusicListBindingSource
        Me.MusicDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MusicDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.MusicDataGridView.Name = "MusicDataGridView"
        Me.MusicDataGridView.RowTemplate.Height = 21
        Me.MusicDataGridView.Size = New System.Drawing.Size(600, 483)
        Me.MusicDataGridView.TabIndex = 0
        '
        'MusicTypeDataGridViewTextBoxColumn
        '
        Me.MusicTypeDataGridViewTextBoxColumn.DataPropertyName = "MusicType"
        Me.MusicTypeDataGridViewTextBoxColumn.HeaderText = "タイプ"
        Me.MusicTypeDataGridViewTextBoxColumn.Name = "MusicTypeDataGridViewTextBoxColumn"
        Me.MusicTypeDataGridViewTextBoxColumn.Width = 60
        '
        'MusicTitleDataGridViewTextBoxColumn
        '
        Me.MusicTitleDataGridViewTextBoxColumn.DataPropertyName = "MusicTitle"
        Me.MusicTitleDataGridViewTextBoxColumn.HeaderText = "曲名"
        Me.MusicTitleDataGridViewTextBoxColumn.Name = "MusicTitleDataGridViewTextBoxColumn"
        Me.MusicTitleDataGridViewTextBoxColumn.Width = 150
        '
        'DebutLvDataGridViewTextBoxColumn
        '
        Me.DebutLvDataGridViewTextBoxColumn.DataPropertyName = "DebutLv"
        Me.DebutLvDataGridViewTextBoxColumn.HeaderText = "Debut Lv"
        Me.DebutLvDataGridViewTextBoxColumn.Name = "DebutLvDataGridViewTextBoxColumn"
        Me.DebutLvDataGridViewTextBoxColumn.Width = 60
        '
        'DebutNoteDataGridViewTextBoxColumn
        '
        Me.DebutNoteDataGridViewTextBoxColumn.DataPropertyName = "DebutNote"
        Me.DebutNoteDataGridViewTextBoxColumn.HeaderText = "Debut ノーツ"
        Me.DebutNoteDataGridViewTextBoxColumn.Name = "DebutNoteDataGridViewTextBoxColumn"
        Me.DebutNoteDataGridViewTextBoxColumn.Width = 70
        '
        'RegularLvDataGridViewTextBoxColumn
        '
        Me.RegularLvDataGridViewTextBoxColumn.DataPropertyName = "RegularLv"
        Me.RegularLvDataGridViewTextBoxColumn.HeaderText = "Regular Lv"
        Me.RegularLvDataGridViewTextBoxColumn.Name = "RegularLvDataGridViewTextBoxColumn"
        Me.RegularLvDataGridViewTextBoxColumn.Width = 60
        '
        'RegularNoteDataGridViewTextBoxColumn
        '
        Me.RegularNoteDataGridViewTextBoxColumn.DataPropertyName = "RegularNote"
        Me.RegularNoteDataGridViewTextBoxColumn.HeaderText = "Regular ノーツ"
        Me.RegularNoteDataGridViewTextBoxColumn.Name = "RegularNoteDataGridViewTextBoxColumn"
        Me.RegularNoteDataGridViewTextBoxColumn.Width = 70
        '
        'ProLvDataGridViewTextBoxColumn
        '
        Me.ProLvDataGridViewTextBoxColumn.DataPropertyName = "ProLv"
        Me.ProLvDataGridViewTextBoxColumn.HeaderText = "Pro Lv"
        Me.ProLvDataGridViewTextBoxColumn.Name = "ProLvDataGridViewTextBoxColumn"
        Me.ProLvDataGridViewTextBoxColumn.Width = 60
        '
        'ProNoteDataGridViewTextBoxColumn
        '
        Me.ProNoteDataGridViewTextBoxColumn.DataPropertyName = "ProNote"
        Me.ProNoteDataGridViewTextBoxColumn.HeaderText = "Pro ノーツ"
        Me.ProNoteDataGridViewTextBoxColumn.Name = "ProNoteDataGridViewTextBoxColumn"
        Me.ProNoteDataGridViewTextBoxColumn.Width = 70
        '
        'MasterLvDataGridViewTextBoxColumn
        '
        Me.MasterLvDataGridViewTextBoxColumn.DataPropertyName = "MasterLv"
        Me.MasterLvDataGridViewTextBoxColumn.HeaderText = "Master Lv"
        Me.MasterLvDataGridViewTextBoxColumn.Name = "MasterLvDataGridViewTextBoxColumn"
        Me.MasterLvDataGridViewTextBoxColumn.Width = 60
        '
        'MasterNoteDataGridViewTextBoxColumn
        '
        Me.MasterNoteDataGridViewTextBoxColumn.DataPropertyName = "MasterNote"
        Me.MasterNoteDataGridViewTextBoxColumn.HeaderText = "Master ノーツ"
        Me.MasterNoteDataGridViewTextBoxColumn.Name = "MasterNoteDataGridViewTextBoxColumn"
        Me.MasterNoteDataGridViewTextBoxColumn.Width = 70
        '
        'MasterPlusLvDataGridViewTextBoxColumn
        '
        Me.MasterPlusLvDataGridViewTextBoxColumn.DataPropertyName = "MasterPlusLv"
        Me.MasterPlusLvDataGridViewTextBoxColumn.HeaderText = "Master+ Lv"
        Me.MasterPlusLvDataGridViewTextBoxColumn.Name = "MasterPlusLvDataGridViewTextBoxColumn"
        Me.MasterPlusLvDataGridViewTextBoxColumn.Width = 60
        '
        'MasterPlusNoteDataGridViewTextBoxColumn
        '
        Me.MasterPlusNoteDataGridViewTextBoxColumn.DataPropertyName = "MasterPlusNote"
        Me.MasterPlusNoteDataGridViewTextBoxColumn.HeaderText = "Master+ ノーツ"
        Me.MasterPlusNoteDataGridViewTextBoxColumn.Name = "MasterPlusNoteDataGridViewTextBoxColumn"
        Me.MasterPlusNoteDataGridViewTextBoxColumn.Width = 70
        '
        'PlayTimeDataGridViewTextBoxColumn
        '
        Me.PlayTimeDataGridViewTextBoxColumn.DataPropertyName = "PlayTime"
        Me.PlayTimeDataGridViewTextBoxColumn.HeaderText = "時間"
        Me.PlayTimeDataGridViewTextBoxColumn.Name = "PlayTimeDataGridViewTextBoxColumn"
        Me.PlayTimeDataGridViewTextBoxColumn.Width = 50
        '
        'TSupportTabPage
        '
        Me.TSupportTabPage.Controls.Add(Me.EvaExplainLabel)
        Me.TSupportTabPage.Controls.Add(Me.ShowEvaButton)
        Me.TSupportTabPage.Controls.Add(Me.EasyEvaButton)
        Me.TSupportTabPage.Controls.Add(Me.TableLayoutPanel9)
        Me.TSupportTabPage.Controls.Add(Me.Label89)
        Me.TSupportTabPage.Controls.Add(Me.EvaLockCheckedListBox)
        Me.TSupportTabPage.Controls.Add(Me.ListView4)
        Me.TSupportTabPage.Controls.Add(Me.TableLayoutPanel4)
        Me.TSupportTabPage.Location = New System.Drawing.Point(4, 22)
        Me.TSupportTabPage.Name = "TSupportTabPage"
        Me.TSupportTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.TSupportTabPage.Size = New System.Drawing.Size(606, 489)
        Me.TSupportTabPage.TabIndex = 4
        Me.TSupportTabPage.Text = "ユニット評価"
        Me.TSupportTabPage.UseVisualStyleBackColor = True
        '
        'EvaExplainLabel
        '
        Me.EvaExplainLabel.AutoSize = True
        Me.EvaExplainLabel.Location = New System.Drawing.Point(6, 6)
        Me.EvaExplainLabel.Name = "EvaExplainLabel"
        Me.EvaExplainLabel.Size = New System.Drawing.Size(205, 12)
        Me.EvaExplainLabel.TabIndex = 0
        Me.EvaExplainLabel.Text = "メイン画面のユニットを評価します。"
        '
        'ShowEvaButton
        '
        Me.ShowEvaButton.Location = New System.Drawing.Point(6, 24)
        Me.ShowEvaButton.Name = "ShowEvaButton"
        Me.ShowEvaButton.Size = New System.Drawing.Size(100, 23)
        Me.ShowEvaButton.TabIndex = 1
        Me.ShowEvaButton.Text = "ユニット評価"
        Me.ShowEvaButton.UseVisualStyleBackColor = True
        '
        'EasyEvaButton
        '
        Me.EasyEvaButton.Location = New System.Drawing.Point(112, 24)
        Me.EasyEvaButton.Name = "EasyEvaButton"
        Me.EasyEvaButton.Size = New System.Drawing.Size(100, 23)
        Me.EasyEvaButton.TabIndex = 2
        Me.EasyEvaButton.Text = "簡易編成"
        Me.EasyEvaButton.UseVisualStyleBackColor = True
        '
        'EvaMaxCheckBox
        '
        Me.EvaMaxCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.EvaMaxCheckBox.AutoSize = True
        Me.EvaMaxCheckBox.Location = New System.Drawing.Point(3, 3)
        Me.EvaMaxCheckBox.Name = "EvaMaxCheckBox"
        Me.EvaMaxCheckBox.Size = New System.Drawing.Size(112, 16)
        Me.EvaMaxCheckBox.TabIndex = 0
        Me.EvaMaxCheckBox.Text = "発動率100%で評価"
        Me.EvaMaxCheckBox.UseVisualStyleBackColor = True
        '
        'EvaAbl10CheckBox
        '
        Me.EvaAbl10CheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.EvaAbl10CheckBox.AutoSize = True
        Me.EvaAbl10CheckBox.Location = New System.Drawing.Point(203, 3)
        Me.EvaAbl10CheckBox.Name = "EvaAbl10CheckBox"
        Me.EvaAbl10CheckBox.Size = New System.Drawing.Size(100, 16)
        Me.EvaAbl10CheckBox.TabIndex = 1
        Me.EvaAbl10CheckBox.Text = "特技Lv10で評価"
        Me.EvaAbl10CheckBox.UseVisualStyleBackColor = True
        '
        'EvaIgnoreOLCheckBox
        '
        Me.EvaIgnoreOLCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.EvaIgnoreOLCheckBox.AutoSize = True
        Me.EvaIgnoreOLCheckBox.Location = New System.Drawing.Point(3, 25)
        Me.EvaIgnoreOLCheckBox.Name = "EvaIgnoreOLCheckBox"
        Me.EvaIgnoreOLCheckBox.Size = New System.Drawing.Size(124, 16)
        Me.EvaIgnoreOLCheckBox.TabIndex = 2
        Me.EvaIgnoreOLCheckBox.Text = "オーバーロード除外"
        Me.EvaIgnoreOLCheckBox.UseVisualStyleBackColor = True
        '
        'EvaIgnoreConceCheckBox
        '
        Me.EvaIgnoreConceCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.EvaIgnoreConceCheckBox.AutoSize = True
        Me.EvaIgnoreConceCheckBox.Location = New System.Drawing.Point(203, 25)
        Me.EvaIgnoreConceCheckBox.Name = "EvaIgnoreConceCheckBox"
        Me.EvaIgnoreConceCheckBox.Size = New System.Drawing.Size(160, 16)
        Me.EvaIgnoreConceCheckBox.TabIndex = 3
        Me.EvaIgnoreConceCheckBox.Text = "コンセントレーション除外"
        Me.EvaIgnoreConceCheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.EvaMaxCheckBox, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.EvaAbl10CheckBox, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.EvaIgnoreOLCheckBox, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.EvaIgnoreConceCheckBox, 1, 1)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(6, 53)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(400, 44)
        Me.TableLayoutPanel9.TabIndex = 3
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(420, 6)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(127, 12)
        Me.Label89.TabIndex = 4
        Me.Label89.Text = "固定する枠 (簡易編成)"
        '
        'EvaLockCheckedListBox
        '
        Me.EvaLockCheckedListBox.FormattingEnabled = True
        Me.EvaLockCheckedListBox.Items.AddRange(New Object() {"二番手", "三番手", "四番手", "五番手"})
        Me.EvaLockCheckedListBox.Location = New System.Drawing.Point(420, 24)
        Me.EvaLockCheckedListBox.Name = "EvaLockCheckedListBox"
        Me.EvaLockCheckedListBox.Size = New System.Drawing.Size(120, 60)
        Me.EvaLockCheckedListBox.TabIndex = 5
        '
        'ListView4
        '
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView4.HideSelection = False
        Me.ListView4.Location = New System.Drawing.Point(6, 103)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(594, 190)
        Me.ListView4.TabIndex = 6
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Name = "ColumnHeader5"
        Me.ColumnHeader5.Text = "組合せ"
        Me.ColumnHeader5.Width = 60
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Name = "ColumnHeader6"
        Me.ColumnHeader6.Text = "ノーツ"
        Me.ColumnHeader6.Width = 50
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Name = "ColumnHeader7"
        Me.ColumnHeader7.Text = "センター"
        Me.ColumnHeader7.Width = 75
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Name = "ColumnHeader8"
        Me.ColumnHeader8.Text = "二番手"
        Me.ColumnHeader8.Width = 75
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Name = "ColumnHeader9"
        Me.ColumnHeader9.Text = "三番手"
        Me.ColumnHeader9.Width = 75
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Name = "ColumnHeader10"
        Me.ColumnHeader10.Text = "四番手"
        Me.ColumnHeader10.Width = 75
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Name = "ColumnHeader11"
        Me.ColumnHeader11.Text = "五番手"
        Me.ColumnHeader11.Width = 75
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Name = "ColumnHeader12"
        Me.ColumnHeader12.Text = "ゲスト"
        Me.ColumnHeader12.Width = 75
        '
        'Label71
        '
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(3, 7)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(49, 12)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "メンバー"
        '
        'Label72
        '
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(181, 7)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(49, 12)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "特技効果"
        '
        'Label73
        '
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(389, 7)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(61, 12)
        Me.Label73.TabIndex = 2
        Me.Label73.Text = "アピール値"
        '
        'Label64
        '
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(3, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(7, 12)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "-"
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(181, 27)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(7, 12)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = "-"
        '
        'Label81
        '
        Me.Label81.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(389, 27)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(7, 12)
        Me.Label81.TabIndex = 5
        Me.Label81.Text = "-"
        '
        'Label65
        '
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(3, 47)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(7, 12)
        Me.Label65.TabIndex = 6
        Me.Label65.Text = "-"
        '
        'Label76
        '
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(181, 47)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(7, 12)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "-"
        '
        'Label82
        '
        Me.Label82.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(389, 47)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(7, 12)
        Me.Label82.TabIndex = 8
        Me.Label82.Text = "-"
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(3, 67)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(7, 12)
        Me.Label67.TabIndex = 9
        Me.Label67.Text = "-"
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(181, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(7, 12)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "-"
        '
        'Label83
        '
        Me.Label83.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(389, 67)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(7, 12)
        Me.Label83.TabIndex = 11
        Me.Label83.Text = "-"
        '
        'Label68
        '
        Me.Label68.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(3, 87)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(7, 12)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "-"
        '
        'Label78
        '
        Me.Label78.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(181, 87)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(7, 12)
        Me.Label78.TabIndex = 13
        Me.Label78.Text = "-"
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(389, 87)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(7, 12)
        Me.Label84.TabIndex = 14
        Me.Label84.Text = "-"
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(3, 107)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(7, 12)
        Me.Label69.TabIndex = 15
        Me.Label69.Text = "-"
        '
        'Label79
        '
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(181, 107)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(7, 12)
        Me.Label79.TabIndex = 16
        Me.Label79.Text = "-"
        '
        'Label85
        '
        Me.Label85.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(389, 107)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(7, 12)
        Me.Label85.TabIndex = 17
        Me.Label85.Text = "-"
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(3, 127)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(7, 12)
        Me.Label70.TabIndex = 18
        Me.Label70.Text = "-"
        '
        'Label86
        '
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(389, 127)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(7, 12)
        Me.Label86.TabIndex = 19
        Me.Label86.Text = "-"
        '
        'Label74
        '
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(3, 147)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(49, 12)
        Me.Label74.TabIndex = 20
        Me.Label74.Text = "サポート"
        '
        'Label87
        '
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(389, 147)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(7, 12)
        Me.Label87.TabIndex = 21
        Me.Label87.Text = "-"
        '
        'TextBox100
        '
        Me.TextBox100.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox100.Location = New System.Drawing.Point(3, 163)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(150, 19)
        Me.TextBox100.TabIndex = 22
        '
        'Label80
        '
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(181, 167)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(7, 12)
        Me.Label80.TabIndex = 23
        Me.Label80.Text = "-"
        '
        'Label88
        '
        Me.Label88.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(389, 167)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(7, 12)
        Me.Label88.TabIndex = 24
        Me.Label88.Text = "-"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label71, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label72, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label73, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label64, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label75, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label81, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label65, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label76, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label82, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label67, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label77, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label83, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label68, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label78, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label84, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label69, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label79, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label85, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label70, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label86, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label74, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Label87, 2, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.TextBox100, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label80, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label88, 2, 8)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 299)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 9
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(594, 182)
        Me.TableLayoutPanel4.TabIndex = 7
        '
        'CaravanTabPage
        '
        Me.CaravanTabPage.Controls.Add(Me.Panel3)
        Me.CaravanTabPage.Controls.Add(Me.TableLayoutPanel1)
        Me.CaravanTabPage.Controls.Add(Me.CaravanListView)
        Me.CaravanTabPage.Controls.Add(Me.CaravanDeleteButton)
        Me.CaravanTabPage.Controls.Add(Me.CaravanLoadButton)
        Me.CaravanTabPage.Controls.Add(Me.CaravanSaveButton)
        Me.CaravanTabPage.Location = New System.Drawing.Point(4, 22)
        Me.CaravanTabPage.Name = "CaravanTabPage"
        Me.CaravanTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.CaravanTabPage.Size = New System.Drawing.Size(632, 489)
        Me.CaravanTabPage.TabIndex = 5
        Me.CaravanTabPage.Text = "キャラバン"
        Me.CaravanTabPage.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.CaravanCaptionLabel)
        Me.Panel3.Controls.Add(Me.CaravanMusicTitleBox)
        Me.Panel3.Controls.Add(Me.CaravanMusicDifficultyBox)
        Me.Panel3.Controls.Add(Me.CaravanMusicScoreBox)
        Me.Panel3.Controls.Add(Me.CaravanStarRankBox)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(626, 30)
        Me.Panel3.TabIndex = 0
        '
        'CaravanCaptionLabel
        '
        Me.CaravanCaptionLabel.AutoSize = True
        Me.CaravanCaptionLabel.Location = New System.Drawing.Point(3, 9)
        Me.CaravanCaptionLabel.Name = "CaravanCaptionLabel"
        Me.CaravanCaptionLabel.Size = New System.Drawing.Size(209, 12)
        Me.CaravanCaptionLabel.TabIndex = 0
        Me.CaravanCaptionLabel.Text = "楽曲・難易度・スコア・スターランク"
        '
        'CaravanMusicTitleBox
        '
        Me.CaravanMusicTitleBox.FormattingEnabled = True
        Me.CaravanMusicTitleBox.Location = New System.Drawing.Point(216, 5)
        Me.CaravanMusicTitleBox.Name = "CaravanMusicTitleBox"
        Me.CaravanMusicTitleBox.Size = New System.Drawing.Size(170, 20)
        Me.CaravanMusicTitleBox.TabIndex = 1
        '
        'CaravanMusicDifficultyBox
        '
        Me.CaravanMusicDifficultyBox.FormattingEnabled = True
        Me.CaravanMusicDifficultyBox.Items.AddRange(New Object() {"Debut", "Regular", "Pro", "Master", "Master+"})
        Me.CaravanMusicDifficultyBox.Location = New System.Drawing.Point(392, 5)
        Me.CaravanMusicDifficultyBox.Name = "CaravanMusicDifficultyBox"
        Me.CaravanMusicDifficultyBox.Size = New System.Drawing.Size(80, 20)
        Me.CaravanMusicDifficultyBox.TabIndex = 2
        '
        'CaravanMusicScoreBox
        '
        Me.CaravanMusicScoreBox.FormattingEnabled = True
        Me.CaravanMusicScoreBox.Items.AddRange(New Object() {"S", "A", "B", "C"})
        Me.CaravanMusicScoreBox.Location = New System.Drawing.Point(478, 5)
        Me.CaravanMusicScoreBox.Name = "CaravanMusicScoreBox"
        Me.CaravanMusicScoreBox.Size = New System.Drawing.Size(50, 20)
        Me.CaravanMusicScoreBox.TabIndex = 3
        '
        'CaravanStarRankBox
        '
        Me.CaravanStarRankBox.Location = New System.Drawing.Point(534, 5)
        Me.CaravanStarRankBox.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.CaravanStarRankBox.Name = "CaravanStarRankBox"
        Me.CaravanStarRankBox.Size = New System.Drawing.Size(50, 19)
        Me.CaravanStarRankBox.TabIndex = 4
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanSR1AddButton, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanSR1NameBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanSR1CountLabel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanSRCountLabel, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanSR2AddButton, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanSR2NameBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanSR2CountLabel, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanR1AddButton, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanR1NameBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanR1CountLabel, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanRCountLabel, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanR2AddButton, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanR2NameBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanR2CountLabel, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanMedalAddButton, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanMedalUpDown, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanMedalCountLabel, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanMedalValueLabel, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanNothingAddButton, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanNothingCountLabel, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CarabanTotalCaptionLabel, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CaravanTotalCountLabel, 2, 6)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 39)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(484, 210)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'CaravanSR1AddButton
        '
        Me.CaravanSR1AddButton.Location = New System.Drawing.Point(3, 3)
        Me.CaravanSR1AddButton.Name = "CaravanSR1AddButton"
        Me.CaravanSR1AddButton.Size = New System.Drawing.Size(58, 23)
        Me.CaravanSR1AddButton.TabIndex = 0
        Me.CaravanSR1AddButton.Text = "SR1"
        Me.CaravanSR1AddButton.UseVisualStyleBackColor = True
        '
        'CaravanSR1NameBox
        '
        Me.CaravanSR1NameBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanSR1NameBox.FormattingEnabled = True
        Me.CaravanSR1NameBox.Location = New System.Drawing.Point(67, 5)
        Me.CaravanSR1NameBox.Name = "CaravanSR1NameBox"
        Me.CaravanSR1NameBox.Size = New System.Drawing.Size(194, 20)
        Me.CaravanSR1NameBox.TabIndex = 1
        '
        'CaravanSR1CountLabel
        '
        Me.CaravanSR1CountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanSR1CountLabel.AutoSize = True
        Me.CaravanSR1CountLabel.Location = New System.Drawing.Point(267, 9)
        Me.CaravanSR1CountLabel.Name = "CaravanSR1CountLabel"
        Me.CaravanSR1CountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanSR1CountLabel.TabIndex = 2
        Me.CaravanSR1CountLabel.Text = "0"
        '
        'CaravanSRCountLabel
        '
        Me.CaravanSRCountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanSRCountLabel.AutoSize = True
        Me.CaravanSRCountLabel.Location = New System.Drawing.Point(377, 24)
        Me.CaravanSRCountLabel.Name = "CaravanSRCountLabel"
        Me.TableLayoutPanel1.SetRowSpan(Me.CaravanSRCountLabel, 2)
        Me.CaravanSRCountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanSRCountLabel.TabIndex = 3
        Me.CaravanSRCountLabel.Text = "0"
        '
        'CaravanSR2AddButton
        '
        Me.CaravanSR2AddButton.Location = New System.Drawing.Point(3, 33)
        Me.CaravanSR2AddButton.Name = "CaravanSR2AddButton"
        Me.CaravanSR2AddButton.Size = New System.Drawing.Size(58, 23)
        Me.CaravanSR2AddButton.TabIndex = 4
        Me.CaravanSR2AddButton.Text = "SR2"
        Me.CaravanSR2AddButton.UseVisualStyleBackColor = True
        '
        'CaravanSR2NameBox
        '
        Me.CaravanSR2NameBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanSR2NameBox.FormattingEnabled = True
        Me.CaravanSR2NameBox.Location = New System.Drawing.Point(67, 35)
        Me.CaravanSR2NameBox.Name = "CaravanSR2NameBox"
        Me.CaravanSR2NameBox.Size = New System.Drawing.Size(194, 20)
        Me.CaravanSR2NameBox.TabIndex = 5
        '
        'CaravanSR2CountLabel
        '
        Me.CaravanSR2CountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanSR2CountLabel.AutoSize = True
        Me.CaravanSR2CountLabel.Location = New System.Drawing.Point(267, 39)
        Me.CaravanSR2CountLabel.Name = "CaravanSR2CountLabel"
        Me.CaravanSR2CountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanSR2CountLabel.TabIndex = 6
        Me.CaravanSR2CountLabel.Text = "0"
        '
        'CaravanR1AddButton
        '
        Me.CaravanR1AddButton.Location = New System.Drawing.Point(3, 63)
        Me.CaravanR1AddButton.Name = "CaravanR1AddButton"
        Me.CaravanR1AddButton.Size = New System.Drawing.Size(58, 23)
        Me.CaravanR1AddButton.TabIndex = 7
        Me.CaravanR1AddButton.Text = "R1"
        Me.CaravanR1AddButton.UseVisualStyleBackColor = True
        '
        'CaravanR1NameBox
        '
        Me.CaravanR1NameBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanR1NameBox.FormattingEnabled = True
        Me.CaravanR1NameBox.Location = New System.Drawing.Point(67, 65)
        Me.CaravanR1NameBox.Name = "CaravanR1NameBox"
        Me.CaravanR1NameBox.Size = New System.Drawing.Size(194, 20)
        Me.CaravanR1NameBox.TabIndex = 8
        '
        'CaravanR1CountLabel
        '
        Me.CaravanR1CountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanR1CountLabel.AutoSize = True
        Me.CaravanR1CountLabel.Location = New System.Drawing.Point(267, 69)
        Me.CaravanR1CountLabel.Name = "CaravanR1CountLabel"
        Me.CaravanR1CountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanR1CountLabel.TabIndex = 9
        Me.CaravanR1CountLabel.Text = "0"
        '
        'CaravanRCountLabel
        '
        Me.CaravanRCountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanRCountLabel.AutoSize = True
        Me.CaravanRCountLabel.Location = New System.Drawing.Point(377, 84)
        Me.CaravanRCountLabel.Name = "CaravanRCountLabel"
        Me.TableLayoutPanel1.SetRowSpan(Me.CaravanRCountLabel, 2)
        Me.CaravanRCountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanRCountLabel.TabIndex = 10
        Me.CaravanRCountLabel.Text = "0"
        '
        'CaravanR2AddButton
        '
        Me.CaravanR2AddButton.Location = New System.Drawing.Point(3, 93)
        Me.CaravanR2AddButton.Name = "CaravanR2AddButton"
        Me.CaravanR2AddButton.Size = New System.Drawing.Size(58, 23)
        Me.CaravanR2AddButton.TabIndex = 11
        Me.CaravanR2AddButton.Text = "R2"
        Me.CaravanR2AddButton.UseVisualStyleBackColor = True
        '
        'CaravanR2NameBox
        '
        Me.CaravanR2NameBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanR2NameBox.FormattingEnabled = True
        Me.CaravanR2NameBox.Location = New System.Drawing.Point(67, 95)
        Me.CaravanR2NameBox.Name = "CaravanR2NameBox"
        Me.CaravanR2NameBox.Size = New System.Drawing.Size(194, 20)
        Me.CaravanR2NameBox.TabIndex = 12
        '
        'CaravanR2CountLabel
        '
        Me.CaravanR2CountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanR2CountLabel.AutoSize = True
        Me.CaravanR2CountLabel.Location = New System.Drawing.Point(267, 99)
        Me.CaravanR2CountLabel.Name = "CaravanR2CountLabel"
        Me.CaravanR2CountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanR2CountLabel.TabIndex = 13
        Me.CaravanR2CountLabel.Text = "0"
        '
        'CaravanMedalAddButton
        '
        Me.CaravanMedalAddButton.Location = New System.Drawing.Point(3, 123)
        Me.CaravanMedalAddButton.Name = "CaravanMedalAddButton"
        Me.CaravanMedalAddButton.Size = New System.Drawing.Size(58, 23)
        Me.CaravanMedalAddButton.TabIndex = 14
        Me.CaravanMedalAddButton.Text = "Medal"
        Me.CaravanMedalAddButton.UseVisualStyleBackColor = True
        '
        'CaravanMedalUpDown
        '
        Me.CaravanMedalUpDown.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanMedalUpDown.Location = New System.Drawing.Point(67, 125)
        Me.CaravanMedalUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.CaravanMedalUpDown.Name = "CaravanMedalUpDown"
        Me.CaravanMedalUpDown.Size = New System.Drawing.Size(80, 19)
        Me.CaravanMedalUpDown.TabIndex = 15
        '
        'CaravanMedalCountLabel
        '
        Me.CaravanMedalCountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanMedalCountLabel.AutoSize = True
        Me.CaravanMedalCountLabel.Location = New System.Drawing.Point(267, 129)
        Me.CaravanMedalCountLabel.Name = "CaravanMedalCountLabel"
        Me.CaravanMedalCountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanMedalCountLabel.TabIndex = 16
        Me.CaravanMedalCountLabel.Text = "0"
        '
        'CaravanMedalValueLabel
        '
        Me.CaravanMedalValueLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanMedalValueLabel.AutoSize = True
        Me.CaravanMedalValueLabel.Location = New System.Drawing.Point(377, 129)
        Me.CaravanMedalValueLabel.Name = "CaravanMedalValueLabel"
        Me.CaravanMedalValueLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanMedalValueLabel.TabIndex = 17
        Me.CaravanMedalValueLabel.Text = "0"
        '
        'CaravanNothingAddButton
        '
        Me.CaravanNothingAddButton.Location = New System.Drawing.Point(3, 153)
        Me.CaravanNothingAddButton.Name = "CaravanNothingAddButton"
        Me.CaravanNothingAddButton.Size = New System.Drawing.Size(58, 23)
        Me.CaravanNothingAddButton.TabIndex = 18
        Me.CaravanNothingAddButton.Text = "なし"
        Me.CaravanNothingAddButton.UseVisualStyleBackColor = True
        '
        'CaravanNothingCountLabel
        '
        Me.CaravanNothingCountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanNothingCountLabel.AutoSize = True
        Me.CaravanNothingCountLabel.Location = New System.Drawing.Point(267, 159)
        Me.CaravanNothingCountLabel.Name = "CaravanNothingCountLabel"
        Me.CaravanNothingCountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanNothingCountLabel.TabIndex = 19
        Me.CaravanNothingCountLabel.Text = "0"
        '
        'CarabanTotalCaptionLabel
        '
        Me.CarabanTotalCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CarabanTotalCaptionLabel.AutoSize = True
        Me.CarabanTotalCaptionLabel.Location = New System.Drawing.Point(3, 189)
        Me.CarabanTotalCaptionLabel.Name = "CarabanTotalCaptionLabel"
        Me.CarabanTotalCaptionLabel.Size = New System.Drawing.Size(29, 12)
        Me.CarabanTotalCaptionLabel.TabIndex = 20
        Me.CarabanTotalCaptionLabel.Text = "合計"
        '
        'CaravanTotalCountLabel
        '
        Me.CaravanTotalCountLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CaravanTotalCountLabel.AutoSize = True
        Me.CaravanTotalCountLabel.Location = New System.Drawing.Point(267, 189)
        Me.CaravanTotalCountLabel.Name = "CaravanTotalCountLabel"
        Me.CaravanTotalCountLabel.Size = New System.Drawing.Size(11, 12)
        Me.CaravanTotalCountLabel.TabIndex = 21
        Me.CaravanTotalCountLabel.Text = "0"
        '
        'CaravanListView
        '
        Me.CaravanListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CaravanDropDate, Me.CaravanDropRarity1, Me.CaravanDropRarity2, Me.CaravanDropName, Me.CaravanDropValue, Me.CaravanMusicTitle, Me.CaravanMusicDifficulty, Me.CaravanMusicScore, Me.CaravanStarRank})
        Me.CaravanListView.FullRowSelect = True
        Me.CaravanListView.Location = New System.Drawing.Point(3, 255)
        Me.CaravanListView.Name = "CaravanListView"
        Me.CaravanListView.Size = New System.Drawing.Size(626, 200)
        Me.CaravanListView.TabIndex = 2
        Me.CaravanListView.UseCompatibleStateImageBehavior = False
        Me.CaravanListView.View = System.Windows.Forms.View.Details
        '
        'CaravanDropDate
        '
        Me.CaravanDropDate.Name = "CaravanDropDate"
        Me.CaravanDropDate.Text = "日時"
        Me.CaravanDropDate.Width = 120
        '
        'CaravanDropRarity1
        '
        Me.CaravanDropRarity1.Name = "CaravanDropRarity1"
        Me.CaravanDropRarity1.Text = "レアリティ"
        Me.CaravanDropRarity1.Width = 60
        '
        'CaravanDropRarity2
        '
        Me.CaravanDropRarity2.Name = "CaravanDropRarity2"
        Me.CaravanDropRarity2.Text = "種別"
        Me.CaravanDropRarity2.Width = 45
        '
        'CaravanDropName
        '
        Me.CaravanDropName.Name = "CaravanDropName"
        Me.CaravanDropName.Text = "アイドル"
        Me.CaravanDropName.Width = 110
        '
        'CaravanDropValue
        '
        Me.CaravanDropValue.Name = "CaravanDropValue"
        Me.CaravanDropValue.Text = "メダル"
        Me.CaravanDropValue.Width = 50
        '
        'CaravanMusicTitle
        '
        Me.CaravanMusicTitle.Name = "CaravanMusicTitle"
        Me.CaravanMusicTitle.Text = "楽曲"
        Me.CaravanMusicTitle.Width = 120
        '
        'CaravanMusicDifficulty
        '
        Me.CaravanMusicDifficulty.Name = "CaravanMusicDifficulty"
        Me.CaravanMusicDifficulty.Text = "難易度"
        Me.CaravanMusicDifficulty.Width = 60
        '
        'CaravanMusicScore
        '
        Me.CaravanMusicScore.Name = "CaravanMusicScore"
        Me.CaravanMusicScore.Text = "スコア"
        Me.CaravanMusicScore.Width = 45
        '
        'CaravanStarRank
        '
        Me.CaravanStarRank.Name = "CaravanStarRank"
        Me.CaravanStarRank.Text = "★"
        Me.CaravanStarRank.Width = 35
        '
        'CaravanDeleteButton
        '
        Me.CaravanDeleteButton.Location = New System.Drawing.Point(3, 461)
        Me.CaravanDeleteButton.Name = "CaravanDeleteButton"
        Me.CaravanDeleteButton.Size = New System.Drawing.Size(100, 23)
        Me.CaravanDeleteButton.TabIndex = 3
        Me.CaravanDeleteButton.Text = "選択行を削除"
        Me.CaravanDeleteButton.UseVisualStyleBackColor = True
        '
        'CaravanLoadButton
        '
        Me.CaravanLoadButton.Location = New System.Drawing.Point(473, 461)
        Me.CaravanLoadButton.Name = "CaravanLoadButton"
        Me.CaravanLoadButton.Size = New System.Drawing.Size(75, 23)
        Me.CaravanLoadButton.TabIndex = 4
        Me.CaravanLoadButton.Text = "読込"
        Me.CaravanLoadButton.UseVisualStyleBackColor = True
        '
        'CaravanSaveButton
        '
        Me.CaravanSaveButton.Location = New System.Drawing.Point(554, 461)
        Me.CaravanSaveButton.Name = "CaravanSaveButton"
        Me.CaravanSaveButton.Size = New System.Drawing.Size(75, 23)
        Me.CaravanSaveButton.TabIndex = 5
        Me.CaravanSaveButton.Text = "保存"
        Me.CaravanSaveButton.UseVisualStyleBackColor = True
        '
        'SkillTrainingTabPage
        '
        Me.SkillTrainingTabPage.Controls.Add(Me.Label40)
        Me.SkillTrainingTabPage.Controls.Add(Me.TableLayoutPanel3)
        Me.SkillTrainingTabPage.Controls.Add(Me.TableLayoutPanel2)
        Me.SkillTrainingTabPage.Controls.Add(Me.Button2)
        Me.SkillTrainingTabPage.Controls.Add(Me.Button5)
        Me.SkillTrainingTabPage.Controls.Add(Me.Button4)
        Me.SkillTrainingTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SkillTrainingTabPage.Name = "SkillTrainingTabPage"
        Me.SkillTrainingTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SkillTrainingTabPage.Size = New System.Drawing.Size(632, 489)
        Me.SkillTrainingTabPage.TabIndex = 7
        Me.SkillTrainingTabPage.Text = "特技Lv"
        Me.SkillTrainingTabPage.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 9)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(161, 12)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "特技レベルアップ確率の計算"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TrainingRarityCaptionLabel, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TrainingRarity, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TrainingLvCaptionLabel, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TrainingLv, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TrainingTotalRateCaptionLabel, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TrainingTotalRate, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TrainingTotalNumCaptionLabel, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TrainingTotalNum, 3, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 30)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(360, 56)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'TrainingRarityCaptionLabel
        '
        Me.TrainingRarityCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TrainingRarityCaptionLabel.AutoSize = True
        Me.TrainingRarityCaptionLabel.Location = New System.Drawing.Point(3, 8)
        Me.TrainingRarityCaptionLabel.Name = "TrainingRarityCaptionLabel"
        Me.TrainingRarityCaptionLabel.Size = New System.Drawing.Size(65, 12)
        Me.TrainingRarityCaptionLabel.TabIndex = 0
        Me.TrainingRarityCaptionLabel.Text = "レアリティ"
        '
        'TrainingRarity
        '
        Me.TrainingRarity.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TrainingRarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TrainingRarity.FormattingEnabled = True
        Me.TrainingRarity.Items.AddRange(New Object() {"R", "SR", "SSR"})
        Me.TrainingRarity.Location = New System.Drawing.Point(93, 4)
        Me.TrainingRarity.Name = "TrainingRarity"
        Me.TrainingRarity.Size = New System.Drawing.Size(80, 20)
        Me.TrainingRarity.TabIndex = 1
        '
        'TrainingLvCaptionLabel
        '
        Me.TrainingLvCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TrainingLvCaptionLabel.AutoSize = True
        Me.TrainingLvCaptionLabel.Location = New System.Drawing.Point(183, 8)
        Me.TrainingLvCaptionLabel.Name = "TrainingLvCaptionLabel"
        Me.TrainingLvCaptionLabel.Size = New System.Drawing.Size(77, 12)
        Me.TrainingLvCaptionLabel.TabIndex = 2
        Me.TrainingLvCaptionLabel.Text = "現在の特技Lv"
        '
        'TrainingLv
        '
        Me.TrainingLv.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TrainingLv.Location = New System.Drawing.Point(273, 4)
        Me.TrainingLv.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TrainingLv.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TrainingLv.Name = "TrainingLv"
        Me.TrainingLv.Size = New System.Drawing.Size(60, 19)
        Me.TrainingLv.TabIndex = 3
        Me.TrainingLv.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TrainingTotalRateCaptionLabel
        '
        Me.TrainingTotalRateCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TrainingTotalRateCaptionLabel.AutoSize = True
        Me.TrainingTotalRateCaptionLabel.Location = New System.Drawing.Point(3, 36)
        Me.TrainingTotalRateCaptionLabel.Name = "TrainingTotalRateCaptionLabel"
        Me.TrainingTotalRateCaptionLabel.Size = New System.Drawing.Size(53, 12)
        Me.TrainingTotalRateCaptionLabel.TabIndex = 4
        Me.TrainingTotalRateCaptionLabel.Text = "合計確率"
        '
        'TrainingTotalRate
        '
        Me.TrainingTotalRate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TrainingTotalRate.AutoSize = True
        Me.TrainingTotalRate.Location = New System.Drawing.Point(93, 36)
        Me.TrainingTotalRate.Name = "TrainingTotalRate"
        Me.TrainingTotalRate.Size = New System.Drawing.Size(41, 12)
        Me.TrainingTotalRate.TabIndex = 5
        Me.TrainingTotalRate.Text = "0.00％"
        '
        'TrainingTotalNumCaptionLabel
        '
        Me.TrainingTotalNumCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TrainingTotalNumCaptionLabel.AutoSize = True
        Me.TrainingTotalNumCaptionLabel.Location = New System.Drawing.Point(183, 36)
        Me.TrainingTotalNumCaptionLabel.Name = "TrainingTotalNumCaptionLabel"
        Me.TrainingTotalNumCaptionLabel.Size = New System.Drawing.Size(53, 12)
        Me.TrainingTotalNumCaptionLabel.TabIndex = 6
        Me.TrainingTotalNumCaptionLabel.Text = "合計枚数"
        '
        'TrainingTotalNum
        '
        Me.TrainingTotalNum.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TrainingTotalNum.AutoSize = True
        Me.TrainingTotalNum.Location = New System.Drawing.Point(273, 36)
        Me.TrainingTotalNum.Name = "TrainingTotalNum"
        Me.TrainingTotalNum.Size = New System.Drawing.Size(11, 12)
        Me.TrainingTotalNum.TabIndex = 7
        Me.TrainingTotalNum.Text = "0"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer1Rarity, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer1Lv, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer1Type, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer1Rate, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer1Num, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer1TotalRate, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer1NumTotal, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer2Rarity, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer2Lv, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer2Type, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer2Rate, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer2Num, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer2TotalRate, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer2NumTotal, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer3Rarity, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer3Lv, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer3Type, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer3Rate, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer3Num, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer3TotalRate, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer3NumTotal, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer4Rarity, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer4Lv, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer4Type, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer4Rate, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer4Num, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer4TotalRate, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Trainer4NumTotal, 6, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 96)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(560, 144)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "トレーナー"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(133, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 12)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Lv"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(193, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "タイプ"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(273, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 12)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "1枚の確率"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(353, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "枚数"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(413, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "合計確率"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(493, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "累計枚数"
        '
        'Trainer1Rarity
        '
        Me.Trainer1Rarity.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer1Rarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Trainer1Rarity.FormattingEnabled = True
        Me.Trainer1Rarity.Items.AddRange(New Object() {"R/ベテトレ", "SR/マストレ", "SSR", "スペトレ", "ルキトレ(限定)", "トレ(限定)", "ベテトレ(限定)", "マストレ(限定)"})
        Me.Trainer1Rarity.Location = New System.Drawing.Point(3, 29)
        Me.Trainer1Rarity.Name = "Trainer1Rarity"
        Me.Trainer1Rarity.Size = New System.Drawing.Size(124, 20)
        Me.Trainer1Rarity.TabIndex = 7
        '
        'Trainer1Lv
        '
        Me.Trainer1Lv.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer1Lv.Location = New System.Drawing.Point(133, 29)
        Me.Trainer1Lv.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Trainer1Lv.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Trainer1Lv.Name = "Trainer1Lv"
        Me.Trainer1Lv.Size = New System.Drawing.Size(50, 19)
        Me.Trainer1Lv.TabIndex = 8
        Me.Trainer1Lv.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Trainer1Type
        '
        Me.Trainer1Type.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer1Type.AutoSize = True
        Me.Trainer1Type.Location = New System.Drawing.Point(193, 31)
        Me.Trainer1Type.Name = "Trainer1Type"
        Me.Trainer1Type.Size = New System.Drawing.Size(68, 16)
        Me.Trainer1Type.TabIndex = 9
        Me.Trainer1Type.Text = "同タイプ"
        Me.Trainer1Type.UseVisualStyleBackColor = True
        '
        'Trainer1Rate
        '
        Me.Trainer1Rate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer1Rate.AutoSize = True
        Me.Trainer1Rate.Location = New System.Drawing.Point(273, 33)
        Me.Trainer1Rate.Name = "Trainer1Rate"
        Me.Trainer1Rate.Size = New System.Drawing.Size(41, 12)
        Me.Trainer1Rate.TabIndex = 10
        Me.Trainer1Rate.Text = "0.00％"
        '
        'Trainer1Num
        '
        Me.Trainer1Num.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer1Num.Location = New System.Drawing.Point(353, 29)
        Me.Trainer1Num.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Trainer1Num.Name = "Trainer1Num"
        Me.Trainer1Num.Size = New System.Drawing.Size(50, 19)
        Me.Trainer1Num.TabIndex = 11
        '
        'Trainer1TotalRate
        '
        Me.Trainer1TotalRate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer1TotalRate.AutoSize = True
        Me.Trainer1TotalRate.Location = New System.Drawing.Point(413, 33)
        Me.Trainer1TotalRate.Name = "Trainer1TotalRate"
        Me.Trainer1TotalRate.Size = New System.Drawing.Size(41, 12)
        Me.Trainer1TotalRate.TabIndex = 12
        Me.Trainer1TotalRate.Text = "0.00％"
        '
        'Trainer1NumTotal
        '
        Me.Trainer1NumTotal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer1NumTotal.AutoSize = True
        Me.Trainer1NumTotal.Location = New System.Drawing.Point(493, 33)
        Me.Trainer1NumTotal.Name = "Trainer1NumTotal"
        Me.Trainer1NumTotal.Size = New System.Drawing.Size(11, 12)
        Me.Trainer1NumTotal.TabIndex = 13
        Me.Trainer1NumTotal.Text = "0"
        '
        'Trainer2Rarity
        '
        Me.Trainer2Rarity.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer2Rarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Trainer2Rarity.FormattingEnabled = True
        Me.Trainer2Rarity.Items.AddRange(New Object() {"R/ベテトレ", "SR/マストレ", "SSR", "スペトレ", "ルキトレ(限定)", "トレ(限定)", "ベテトレ(限定)", "マストレ(限定)"})
        Me.Trainer2Rarity.Location = New System.Drawing.Point(3, 59)
        Me.Trainer2Rarity.Name = "Trainer2Rarity"
        Me.Trainer2Rarity.Size = New System.Drawing.Size(124, 20)
        Me.Trainer2Rarity.TabIndex = 14
        '
        'Trainer2Lv
        '
        Me.Trainer2Lv.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer2Lv.Location = New System.Drawing.Point(133, 59)
        Me.Trainer2Lv.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Trainer2Lv.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Trainer2Lv.Name = "Trainer2Lv"
        Me.Trainer2Lv.Size = New System.Drawing.Size(50, 19)
        Me.Trainer2Lv.TabIndex = 15
        Me.Trainer2Lv.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Trainer2Type
        '
        Me.Trainer2Type.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer2Type.AutoSize = True
        Me.Trainer2Type.Location = New System.Drawing.Point(193, 61)
        Me.Trainer2Type.Name = "Trainer2Type"
        Me.Trainer2Type.Size = New System.Drawing.Size(68, 16)
        Me.Trainer2Type.TabIndex = 16
        Me.Trainer2Type.Text = "同タイプ"
        Me.Trainer2Type.UseVisualStyleBackColor = True
        '
        'Trainer2Rate
        '
        Me.Trainer2Rate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer2Rate.AutoSize = True
        Me.Trainer2Rate.Location = New System.Drawing.Point(273, 63)
        Me.Trainer2Rate.Name = "Trainer2Rate"
        Me.Trainer2Rate.Size = New System.Drawing.Size(41, 12)
        Me.Trainer2Rate.TabIndex = 17
        Me.Trainer2Rate.Text = "0.00％"
        '
        'Trainer2Num
        '
        Me.Trainer2Num.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer2Num.Location = New System.Drawing.Point(353, 59)
        Me.Trainer2Num.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Trainer2Num.Name = "Trainer2Num"
        Me.Trainer2Num.Size = New System.Drawing.Size(50, 19)
        Me.Trainer2Num.TabIndex = 18
        '
        'Trainer2TotalRate
        '
        Me.Trainer2TotalRate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer2TotalRate.AutoSize = True
        Me.Trainer2TotalRate.Location = New System.Drawing.Point(413, 63)
        Me.Trainer2TotalRate.Name = "Trainer2TotalRate"
        Me.Trainer2TotalRate.Size = New System.Drawing.Size(41, 12)
        Me.Trainer2TotalRate.TabIndex = 19
        Me.Trainer2TotalRate.Text = "0.00％"
        '
        'Trainer2NumTotal
        '
        Me.Trainer2NumTotal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer2NumTotal.AutoSize = True
        Me.Trainer2NumTotal.Location = New System.Drawing.Point(493, 63)
        Me.Trainer2NumTotal.Name = "Trainer2NumTotal"
        Me.Trainer2NumTotal.Size = New System.Drawing.Size(11, 12)
        Me.Trainer2NumTotal.TabIndex = 20
        Me.Trainer2NumTotal.Text = "0"
        '
        'Trainer3Rarity
        '
        Me.Trainer3Rarity.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer3Rarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Trainer3Rarity.FormattingEnabled = True
        Me.Trainer3Rarity.Items.AddRange(New Object() {"R/ベテトレ", "SR/マストレ", "SSR", "スペトレ", "ルキトレ(限定)", "トレ(限定)", "ベテトレ(限定)", "マストレ(限定)"})
        Me.Trainer3Rarity.Location = New System.Drawing.Point(3, 89)
        Me.Trainer3Rarity.Name = "Trainer3Rarity"
        Me.Trainer3Rarity.Size = New System.Drawing.Size(124, 20)
        Me.Trainer3Rarity.TabIndex = 21
        '
        'Trainer3Lv
        '
        Me.Trainer3Lv.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer3Lv.Location = New System.Drawing.Point(133, 89)
        Me.Trainer3Lv.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Trainer3Lv.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Trainer3Lv.Name = "Trainer3Lv"
        Me.Trainer3Lv.Size = New System.Drawing.Size(50, 19)
        Me.Trainer3Lv.TabIndex = 22
        Me.Trainer3Lv.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Trainer3Type
        '
        Me.Trainer3Type.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer3Type.AutoSize = True
        Me.Trainer3Type.Location = New System.Drawing.Point(193, 91)
        Me.Trainer3Type.Name = "Trainer3Type"
        Me.Trainer3Type.Size = New System.Drawing.Size(68, 16)
        Me.Trainer3Type.TabIndex = 23
        Me.Trainer3Type.Text = "同タイプ"
        Me.Trainer3Type.UseVisualStyleBackColor = True
        '
        'Trainer3Rate
        '
        Me.Trainer3Rate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer3Rate.AutoSize = True
        Me.Trainer3Rate.Location = New System.Drawing.Point(273, 93)
        Me.Trainer3Rate.Name = "Trainer3Rate"
        Me.Trainer3Rate.Size = New System.Drawing.Size(41, 12)
        Me.Trainer3Rate.TabIndex = 24
        Me.Trainer3Rate.Text = "0.00％"
        '
        'Trainer3Num
        '
        Me.Trainer3Num.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer3Num.Location = New System.Drawing.Point(353, 89)
        Me.Trainer3Num.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Trainer3Num.Name = "Trainer3Num"
        Me.Trainer3Num.Size = New System.Drawing.Size(50, 19)
        Me.Trainer3Num.TabIndex = 25
        '
        'Trainer3TotalRate
        '
        Me.Trainer3TotalRate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer3TotalRate.AutoSize = True
        Me.Trainer3TotalRate.Location = New System.Drawing.Point(413, 93)
        Me.Trainer3TotalRate.Name = "Trainer3TotalRate"
        Me.Trainer3TotalRate.Size = New System.Drawing.Size(41, 12)
        Me.Trainer3TotalRate.TabIndex = 26
        Me.Trainer3TotalRate.Text = "0.00％"
        '
        'Trainer3NumTotal
        '
        Me.Trainer3NumTotal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer3NumTotal.AutoSize = True
        Me.Trainer3NumTotal.Location = New System.Drawing.Point(493, 93)
        Me.Trainer3NumTotal.Name = "Trainer3NumTotal"
        Me.Trainer3NumTotal.Size = New System.Drawing.Size(11, 12)
        Me.Trainer3NumTotal.TabIndex = 27
        Me.Trainer3NumTotal.Text = "0"
        '
        'Trainer4Rarity
        '
        Me.Trainer4Rarity.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer4Rarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Trainer4Rarity.FormattingEnabled = True
        Me.Trainer4Rarity.Items.AddRange(New Object() {"R/ベテトレ", "SR/マストレ", "SSR", "スペトレ", "ルキトレ(限定)", "トレ(限定)", "ベテトレ(限定)", "マストレ(限定)"})
        Me.Trainer4Rarity.Location = New System.Drawing.Point(3, 119)
        Me.Trainer4Rarity.Name = "Trainer4Rarity"
        Me.Trainer4Rarity.Size = New System.Drawing.Size(124, 20)
        Me.Trainer4Rarity.TabIndex = 28
        '
        'Trainer4Lv
        '
        Me.Trainer4Lv.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer4Lv.Location = New System.Drawing.Point(133, 119)
        Me.Trainer4Lv.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Trainer4Lv.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Trainer4Lv.Name = "Trainer4Lv"
        Me.Trainer4Lv.Size = New System.Drawing.Size(50, 19)
        Me.Trainer4Lv.TabIndex = 29
        Me.Trainer4Lv.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Trainer4Type
        '
        Me.Trainer4Type.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer4Type.AutoSize = True
        Me.Trainer4Type.Location = New System.Drawing.Point(193, 121)
        Me.Trainer4Type.Name = "Trainer4Type"
        Me.Trainer4Type.Size = New System.Drawing.Size(68, 16)
        Me.Trainer4Type.TabIndex = 30
        Me.Trainer4Type.Text = "同タイプ"
        Me.Trainer4Type.UseVisualStyleBackColor = True
        '
        'Trainer4Rate
        '
        Me.Trainer4Rate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer4Rate.AutoSize = True
        Me.Trainer4Rate.Location = New System.Drawing.Point(273, 123)
        Me.Trainer4Rate.Name = "Trainer4Rate"
        Me.Trainer4Rate.Size = New System.Drawing.Size(41, 12)
        Me.Trainer4Rate.TabIndex = 31
        Me.Trainer4Rate.Text = "0.00％"
        '
        'Trainer4Num
        '
        Me.Trainer4Num.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer4Num.Location = New System.Drawing.Point(353, 119)
        Me.Trainer4Num.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Trainer4Num.Name = "Trainer4Num"
        Me.Trainer4Num.Size = New System.Drawing.Size(50, 19)
        Me.Trainer4Num.TabIndex = 32
        '
        'Trainer4TotalRate
        '
        Me.Trainer4TotalRate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer4TotalRate.AutoSize = True
        Me.Trainer4TotalRate.Location = New System.Drawing.Point(413, 123)
        Me.Trainer4TotalRate.Name = "Trainer4TotalRate"
        Me.Trainer4TotalRate.Size = New System.Drawing.Size(41, 12)
        Me.Trainer4TotalRate.TabIndex = 33
        Me.Trainer4TotalRate.Text = "0.00％"
        '
        'Trainer4NumTotal
        '
        Me.Trainer4NumTotal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Trainer4NumTotal.AutoSize = True
        Me.Trainer4NumTotal.Location = New System.Drawing.Point(493, 123)
        Me.Trainer4NumTotal.Name = "Trainer4NumTotal"
        Me.Trainer4NumTotal.Size = New System.Drawing.Size(11, 12)
        Me.Trainer4NumTotal.TabIndex = 34
        Me.Trainer4NumTotal.Text = "0"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 246)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "100%になる枚数を計算"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(172, 246)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "累計に加算"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(268, 246)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "累計をクリア"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'StatisticsTabPage
        '
        Me.StatisticsTabPage.Controls.Add(Me.TableLayoutPanel5)
        Me.StatisticsTabPage.Controls.Add(Me.Button3)
        Me.StatisticsTabPage.Controls.Add(Me.StatisticsTextBox)
        Me.StatisticsTabPage.Controls.Add(Me.StatisticsCopyButton)
        Me.StatisticsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.StatisticsTabPage.Name = "StatisticsTabPage"
        Me.StatisticsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.StatisticsTabPage.Size = New System.Drawing.Size(632, 489)
        Me.StatisticsTabPage.TabIndex = 8
        Me.StatisticsTabPage.Text = "所持率"
        Me.StatisticsTabPage.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel5.ColumnCount = 6
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label59, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label60, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label61, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label62, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label63, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics0, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics1, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics2, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics3, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.StatisticsTotal0, 5, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label20, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics4, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics5, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics6, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics7, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.StatisticsTotal1, 5, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label41, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics8, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics9, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics10, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics11, 4, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.StatisticsTotal2, 5, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label43, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics12, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics13, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics14, 3, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics15, 4, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.StatisticsTotal3, 5, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label58, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics16, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics17, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics18, 3, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Statistics19, 4, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.StatisticsTotal4, 5, 5)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(547, 151)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'Label59
        '
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(65, 7)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 12)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "合計"
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(166, 7)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 12)
        Me.Label60.TabIndex = 1
        Me.Label60.Text = "恒常"
        '
        'Label61
        '
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(267, 7)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(29, 12)
        Me.Label61.TabIndex = 2
        Me.Label61.Text = "限定"
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(368, 7)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 12)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "イベント"
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(469, 7)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 12)
        Me.Label63.TabIndex = 4
        Me.Label63.Text = "所持総数"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "全体"
        '
        'Statistics0
        '
        Me.Statistics0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics0.AutoSize = True
        Me.Statistics0.Location = New System.Drawing.Point(65, 32)
        Me.Statistics0.Name = "Statistics0"
        Me.Statistics0.Size = New System.Drawing.Size(53, 12)
        Me.Statistics0.TabIndex = 6
        Me.Statistics0.Text = "0/0 (0%)"
        '
        'Statistics1
        '
        Me.Statistics1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics1.AutoSize = True
        Me.Statistics1.Location = New System.Drawing.Point(166, 32)
        Me.Statistics1.Name = "Statistics1"
        Me.Statistics1.Size = New System.Drawing.Size(53, 12)
        Me.Statistics1.TabIndex = 7
        Me.Statistics1.Text = "0/0 (0%)"
        '
        'Statistics2
        '
        Me.Statistics2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics2.AutoSize = True
        Me.Statistics2.Location = New System.Drawing.Point(267, 32)
        Me.Statistics2.Name = "Statistics2"
        Me.Statistics2.Size = New System.Drawing.Size(53, 12)
        Me.Statistics2.TabIndex = 8
        Me.Statistics2.Text = "0/0 (0%)"
        '
        'Statistics3
        '
        Me.Statistics3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics3.AutoSize = True
        Me.Statistics3.Location = New System.Drawing.Point(368, 32)
        Me.Statistics3.Name = "Statistics3"
        Me.Statistics3.Size = New System.Drawing.Size(53, 12)
        Me.Statistics3.TabIndex = 9
        Me.Statistics3.Text = "0/0 (0%)"
        '
        'StatisticsTotal0
        '
        Me.StatisticsTotal0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StatisticsTotal0.AutoSize = True
        Me.StatisticsTotal0.Location = New System.Drawing.Point(469, 32)
        Me.StatisticsTotal0.Name = "StatisticsTotal0"
        Me.StatisticsTotal0.Size = New System.Drawing.Size(11, 12)
        Me.StatisticsTotal0.TabIndex = 10
        Me.StatisticsTotal0.Text = "0"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(4, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 12)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "SSR"
        '
        'Statistics4
        '
        Me.Statistics4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics4.AutoSize = True
        Me.Statistics4.Location = New System.Drawing.Point(65, 57)
        Me.Statistics4.Name = "Statistics4"
        Me.Statistics4.Size = New System.Drawing.Size(53, 12)
        Me.Statistics4.TabIndex = 12
        Me.Statistics4.Text = "0/0 (0%)"
        '
        'Statistics5
        '
        Me.Statistics5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics5.AutoSize = True
        Me.Statistics5.Location = New System.Drawing.Point(166, 57)
        Me.Statistics5.Name = "Statistics5"
        Me.Statistics5.Size = New System.Drawing.Size(53, 12)
        Me.Statistics5.TabIndex = 13
        Me.Statistics5.Text = "0/0 (0%)"
        '
        'Statistics6
        '
        Me.Statistics6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics6.AutoSize = True
        Me.Statistics6.Location = New System.Drawing.Point(267, 57)
        Me.Statistics6.Name = "Statistics6"
        Me.Statistics6.Size = New System.Drawing.Size(53, 12)
        Me.Statistics6.TabIndex = 14
        Me.Statistics6.Text = "0/0 (0%)"
        '
        'Statistics7
        '
        Me.Statistics7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics7.AutoSize = True
        Me.Statistics7.Location = New System.Drawing.Point(368, 57)
        Me.Statistics7.Name = "Statistics7"
        Me.Statistics7.Size = New System.Drawing.Size(53, 12)
        Me.Statistics7.TabIndex = 15
        Me.Statistics7.Text = "0/0 (0%)"
        Me.Statistics7.Visible = False
        '
        'StatisticsTotal1
        '
        Me.StatisticsTotal1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StatisticsTotal1.AutoSize = True
        Me.StatisticsTotal1.Location = New System.Drawing.Point(469, 57)
        Me.StatisticsTotal1.Name = "StatisticsTotal1"
        Me.StatisticsTotal1.Size = New System.Drawing.Size(11, 12)
        Me.StatisticsTotal1.TabIndex = 16
        Me.StatisticsTotal1.Text = "0"
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(4, 82)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(17, 12)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "SR"
        '
        'Statistics8
        '
        Me.Statistics8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics8.AutoSize = True
        Me.Statistics8.Location = New System.Drawing.Point(65, 82)
        Me.Statistics8.Name = "Statistics8"
        Me.Statistics8.Size = New System.Drawing.Size(53, 12)
        Me.Statistics8.TabIndex = 18
        Me.Statistics8.Text = "0/0 (0%)"
        '
        'Statistics9
        '
        Me.Statistics9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics9.AutoSize = True
        Me.Statistics9.Location = New System.Drawing.Point(166, 82)
        Me.Statistics9.Name = "Statistics9"
        Me.Statistics9.Size = New System.Drawing.Size(53, 12)
        Me.Statistics9.TabIndex = 19
        Me.Statistics9.Text = "0/0 (0%)"
        '
        'Statistics10
        '
        Me.Statistics10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics10.AutoSize = True
        Me.Statistics10.Location = New System.Drawing.Point(267, 82)
        Me.Statistics10.Name = "Statistics10"
        Me.Statistics10.Size = New System.Drawing.Size(53, 12)
        Me.Statistics10.TabIndex = 20
        Me.Statistics10.Text = "0/0 (0%)"
        '
        'Statistics11
        '
        Me.Statistics11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics11.AutoSize = True
        Me.Statistics11.Location = New System.Drawing.Point(368, 82)
        Me.Statistics11.Name = "Statistics11"
        Me.Statistics11.Size = New System.Drawing.Size(53, 12)
        Me.Statistics11.TabIndex = 21
        Me.Statistics11.Text = "0/0 (0%)"
        '
        'StatisticsTotal2
        '
        Me.StatisticsTotal2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StatisticsTotal2.AutoSize = True
        Me.StatisticsTotal2.Location = New System.Drawing.Point(469, 82)
        Me.StatisticsTotal2.Name = "StatisticsTotal2"
        Me.StatisticsTotal2.Size = New System.Drawing.Size(11, 12)
        Me.StatisticsTotal2.TabIndex = 22
        Me.StatisticsTotal2.Text = "0"
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(4, 107)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 12)
        Me.Label43.TabIndex = 23
        Me.Label43.Text = "R"
        '
        'Statistics12
        '
        Me.Statistics12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics12.AutoSize = True
        Me.Statistics12.Location = New System.Drawing.Point(65, 107)
        Me.Statistics12.Name = "Statistics12"
        Me.Statistics12.Size = New System.Drawing.Size(53, 12)
        Me.Statistics12.TabIndex = 24
        Me.Statistics12.Text = "0/0 (0%)"
        '
        'Statistics13
        '
        Me.Statistics13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics13.AutoSize = True
        Me.Statistics13.Location = New System.Drawing.Point(166, 107)
        Me.Statistics13.Name = "Statistics13"
        Me.Statistics13.Size = New System.Drawing.Size(53, 12)
        Me.Statistics13.TabIndex = 25
        Me.Statistics13.Text = "0/0 (0%)"
        '
        'Statistics14
        '
        Me.Statistics14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics14.AutoSize = True
        Me.Statistics14.Location = New System.Drawing.Point(267, 107)
        Me.Statistics14.Name = "Statistics14"
        Me.Statistics14.Size = New System.Drawing.Size(53, 12)
        Me.Statistics14.TabIndex = 26
        Me.Statistics14.Text = "0/0 (0%)"
        Me.Statistics14.Visible = False
        '
        'Statistics15
        '
        Me.Statistics15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics15.AutoSize = True
        Me.Statistics15.Location = New System.Drawing.Point(368, 107)
        Me.Statistics15.Name = "Statistics15"
        Me.Statistics15.Size = New System.Drawing.Size(53, 12)
        Me.Statistics15.TabIndex = 27
        Me.Statistics15.Text = "0/0 (0%)"
        Me.Statistics15.Visible = False
        '
        'StatisticsTotal3
        '
        Me.StatisticsTotal3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StatisticsTotal3.AutoSize = True
        Me.StatisticsTotal3.Location = New System.Drawing.Point(469, 107)
        Me.StatisticsTotal3.Name = "StatisticsTotal3"
        Me.StatisticsTotal3.Size = New System.Drawing.Size(11, 12)
        Me.StatisticsTotal3.TabIndex = 28
        Me.StatisticsTotal3.Text = "0"
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(4, 132)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(11, 12)
        Me.Label58.TabIndex = 29
        Me.Label58.Text = "N"
        '
        'Statistics16
        '
        Me.Statistics16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics16.AutoSize = True
        Me.Statistics16.Location = New System.Drawing.Point(65, 132)
        Me.Statistics16.Name = "Statistics16"
        Me.Statistics16.Size = New System.Drawing.Size(53, 12)
        Me.Statistics16.TabIndex = 30
        Me.Statistics16.Text = "0/0 (0%)"
        '
        'Statistics17
        '
        Me.Statistics17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics17.AutoSize = True
        Me.Statistics17.Location = New System.Drawing.Point(166, 132)
        Me.Statistics17.Name = "Statistics17"
        Me.Statistics17.Size = New System.Drawing.Size(53, 12)
        Me.Statistics17.TabIndex = 31
        Me.Statistics17.Text = "0/0 (0%)"
        '
        'Statistics18
        '
        Me.Statistics18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics18.AutoSize = True
        Me.Statistics18.Location = New System.Drawing.Point(267, 132)
        Me.Statistics18.Name = "Statistics18"
        Me.Statistics18.Size = New System.Drawing.Size(53, 12)
        Me.Statistics18.TabIndex = 32
        Me.Statistics18.Text = "0/0 (0%)"
        Me.Statistics18.Visible = False
        '
        'Statistics19
        '
        Me.Statistics19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Statistics19.AutoSize = True
        Me.Statistics19.Location = New System.Drawing.Point(368, 132)
        Me.Statistics19.Name = "Statistics19"
        Me.Statistics19.Size = New System.Drawing.Size(53, 12)
        Me.Statistics19.TabIndex = 33
        Me.Statistics19.Text = "0/0 (0%)"
        Me.Statistics19.Visible = False
        '
        'StatisticsTotal4
        '
        Me.StatisticsTotal4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StatisticsTotal4.AutoSize = True
        Me.StatisticsTotal4.Location = New System.Drawing.Point(469, 132)
        Me.StatisticsTotal4.Name = "StatisticsTotal4"
        Me.StatisticsTotal4.Size = New System.Drawing.Size(11, 12)
        Me.StatisticsTotal4.TabIndex = 34
        Me.StatisticsTotal4.Text = "0"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 163)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Tag = "0"
        Me.Button3.Text = "分類切替"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'StatisticsTextBox
        '
        Me.StatisticsTextBox.Location = New System.Drawing.Point(6, 192)
        Me.StatisticsTextBox.Multiline = True
        Me.StatisticsTextBox.Name = "StatisticsTextBox"
        Me.StatisticsTextBox.Size = New System.Drawing.Size(547, 48)
        Me.StatisticsTextBox.TabIndex = 2
        '
        'StatisticsCopyButton
        '
        Me.StatisticsCopyButton.Location = New System.Drawing.Point(6, 246)
        Me.StatisticsCopyButton.Name = "StatisticsCopyButton"
        Me.StatisticsCopyButton.Size = New System.Drawing.Size(75, 23)
        Me.StatisticsCopyButton.TabIndex = 3
        Me.StatisticsCopyButton.Text = "コピー"
        Me.StatisticsCopyButton.UseVisualStyleBackColor = True
        '
        'BatchCalcTabPage
        '
        Me.BatchCalcTabPage.Controls.Add(Me.BatchGroupBox)
        Me.BatchCalcTabPage.Controls.Add(Me.Panel2)
        Me.BatchCalcTabPage.Controls.Add(Me.BatchDataGridView)
        Me.BatchCalcTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BatchCalcTabPage.Name = "BatchCalcTabPage"
        Me.BatchCalcTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BatchCalcTabPage.Size = New System.Drawing.Size(632, 489)
        Me.BatchCalcTabPage.TabIndex = 9
        Me.BatchCalcTabPage.Text = "一括計算"
        Me.BatchCalcTabPage.UseVisualStyleBackColor = True
        '
        'BatchGroupBox
        '
        Me.BatchGroupBox.Controls.Add(Me.Label30)
        Me.BatchGroupBox.Controls.Add(Me.BatchTypeBox)
        Me.BatchGroupBox.Controls.Add(Me.Label36)
        Me.BatchGroupBox.Controls.Add(Me.BatchDifficultBox)
        Me.BatchGroupBox.Controls.Add(Me.Label33)
        Me.BatchGroupBox.Controls.Add(Me.BatchLvLowBox)
        Me.BatchGroupBox.Controls.Add(Me.Label31)
        Me.BatchGroupBox.Controls.Add(Me.BatchLvHighBox)
        Me.BatchGroupBox.Controls.Add(Me.BatchCalcButton)
        Me.BatchGroupBox.Controls.Add(Me.BatchCalcExplainLabel)
        Me.BatchGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.BatchGroupBox.Name = "BatchGroupBox"
        Me.BatchGroupBox.Size = New System.Drawing.Size(626, 72)
        Me.BatchGroupBox.TabIndex = 0
        Me.BatchGroupBox.TabStop = False
        Me.BatchGroupBox.Text = "対象曲指定"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 12)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "タイプ"
        '
        'BatchTypeBox
        '
        Me.BatchTypeBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BatchTypeBox.FormattingEnabled = True
        Me.BatchTypeBox.Items.AddRange(New Object() {"全楽曲", "全タイプ", "キュート", "クール", "パッション"})
        Me.BatchTypeBox.Location = New System.Drawing.Point(49, 18)
        Me.BatchTypeBox.Name = "BatchTypeBox"
        Me.BatchTypeBox.Size = New System.Drawing.Size(90, 20)
        Me.BatchTypeBox.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(145, 22)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 12)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "難易度"
        '
        'BatchDifficultBox
        '
        Me.BatchDifficultBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BatchDifficultBox.FormattingEnabled = True
        Me.BatchDifficultBox.Items.AddRange(New Object() {"Debut", "Regular", "Pro", "Master", "Master+"})
        Me.BatchDifficultBox.Location = New System.Drawing.Point(188, 18)
        Me.BatchDifficultBox.Name = "BatchDifficultBox"
        Me.BatchDifficultBox.Size = New System.Drawing.Size(80, 20)
        Me.BatchDifficultBox.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(274, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 12)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Lv"
        '
        'BatchLvLowBox
        '
        Me.BatchLvLowBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BatchLvLowBox.FormattingEnabled = True
        Me.BatchLvLowBox.Items.AddRange(New Object() {"5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.BatchLvLowBox.Location = New System.Drawing.Point(293, 18)
        Me.BatchLvLowBox.Name = "BatchLvLowBox"
        Me.BatchLvLowBox.Size = New System.Drawing.Size(45, 20)
        Me.BatchLvLowBox.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(344, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "～"
        '
        'BatchLvHighBox
        '
        Me.BatchLvHighBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BatchLvHighBox.FormattingEnabled = True
        Me.BatchLvHighBox.Items.AddRange(New Object() {"5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.BatchLvHighBox.Location = New System.Drawing.Point(362, 18)
        Me.BatchLvHighBox.Name = "BatchLvHighBox"
        Me.BatchLvHighBox.Size = New System.Drawing.Size(45, 20)
        Me.BatchLvHighBox.TabIndex = 7
        '
        'BatchCalcButton
        '
        Me.BatchCalcButton.Location = New System.Drawing.Point(540, 16)
        Me.BatchCalcButton.Name = "BatchCalcButton"
        Me.BatchCalcButton.Size = New System.Drawing.Size(80, 23)
        Me.BatchCalcButton.TabIndex = 8
        Me.BatchCalcButton.Text = "計算開始"
        Me.BatchCalcButton.UseVisualStyleBackColor = True
        '
        'BatchCalcExplainLabel
        '
        Me.BatchCalcExplainLabel.AutoSize = True
        Me.BatchCalcExplainLabel.Location = New System.Drawing.Point(6, 50)
        Me.BatchCalcExplainLabel.Name = "BatchCalcExplainLabel"
        Me.BatchCalcExplainLabel.Size = New System.Drawing.Size(377, 12)
        Me.BatchCalcExplainLabel.TabIndex = 9
        Me.BatchCalcExplainLabel.Text = "条件に合う曲を現在の編成で順に計算し、結果を下の表に並べます。"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BatchProgressBar)
        Me.Panel2.Controls.Add(Me.BatchExportButton)
        Me.Panel2.Location = New System.Drawing.Point(3, 81)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(626, 29)
        Me.Panel2.TabIndex = 1
        '
        'BatchProgressBar
        '
        Me.BatchProgressBar.Location = New System.Drawing.Point(3, 3)
        Me.BatchProgressBar.Name = "BatchProgressBar"
        Me.BatchProgressBar.Size = New System.Drawing.Size(535, 23)
        Me.BatchProgressBar.TabIndex = 0
        '
        'BatchExportButton
        '
        Me.BatchExportButton.Location = New System.Drawing.Point(544, 3)
        Me.BatchExportButton.Name = "BatchExportButton"
        Me.BatchExportButton.Size = New System.Drawing.Size(79, 23)
        Me.BatchExportButton.TabIndex = 1
        Me.BatchExportButton.Text = "CSV出力"
        Me.BatchExportButton.UseVisualStyleBackColor = True
        '
        'BatchDataGridView
        '
        Me.BatchDataGridView.AllowUserToAddRows = False
        Me.BatchDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatchDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BatchMusicType, Me.BatchMusicName, Me.BatchMusicDifficult, Me.BatchMusicLv, Me.BatchScoreAverage, Me.BatchMax, Me.BatchMin, Me.BatchScore1, Me.BatchScore2, Me.BatchScore3, Me.BatchScore4, Me.BatchScore5})
        Me.BatchDataGridView.Location = New System.Drawing.Point(3, 116)
        Me.BatchDataGridView.Name = "BatchDataGridView"
        Me.BatchDataGridView.ReadOnly = True
        Me.BatchDataGridView.RowTemplate.Height = 21
        Me.BatchDataGridView.Size = New System.Drawing.Size(626, 370)
        Me.BatchDataGridView.TabIndex = 2
        '
        'BatchMusicType
        '
        Me.BatchMusicType.HeaderText = "タイプ"
        Me.BatchMusicType.Name = "BatchMusicType"
        Me.BatchMusicType.ReadOnly = True
        Me.BatchMusicType.Width = 60
        '
        'BatchMusicName
        '
        Me.BatchMusicName.HeaderText = "曲名"
        Me.BatchMusicName.Name = "BatchMusicName"
        Me.BatchMusicName.ReadOnly = True
        Me.BatchMusicName.Width = 140
        '
        'BatchMusicDifficult
        '
        Me.BatchMusicDifficult.HeaderText = "難易度"
        Me.BatchMusicDifficult.Name = "BatchMusicDifficult"
        Me.BatchMusicDifficult.ReadOnly = True
        Me.BatchMusicDifficult.Width = 60
        '
        'BatchMusicLv
        '
        Me.BatchMusicLv.HeaderText = "Lv"
        Me.BatchMusicLv.Name = "BatchMusicLv"
        Me.BatchMusicLv.ReadOnly = True
        Me.BatchMusicLv.Width = 35
        '
        'BatchScoreAverage
        '
        Me.BatchScoreAverage.HeaderText = "平均スコア"
        Me.BatchScoreAverage.Name = "BatchScoreAverage"
        Me.BatchScoreAverage.ReadOnly = True
        Me.BatchScoreAverage.Width = 75
        '
        'BatchMax
        '
        Me.BatchMax.HeaderText = "最高スコア"
        Me.BatchMax.Name = "BatchMax"
        Me.BatchMax.ReadOnly = True
        Me.BatchMax.Width = 75
        '
        'BatchMin
        '
        Me.BatchMin.HeaderText = "フルコンボ"
        Me.BatchMin.Name = "BatchMin"
        Me.BatchMin.ReadOnly = True
        Me.BatchMin.Width = 75
        '
        'BatchScore1
        '
        Me.BatchScore1.HeaderText = "確率1"
        Me.BatchScore1.Name = "BatchScore1"
        Me.BatchScore1.ReadOnly = True
        Me.BatchScore1.Width = 60
        '
        'BatchScore2
        '
        Me.BatchScore2.HeaderText = "確率2"
        Me.BatchScore2.Name = "BatchScore2"
        Me.BatchScore2.ReadOnly = True
        Me.BatchScore2.Width = 60
        '
        'BatchScore3
        '
        Me.BatchScore3.HeaderText = "確率3"
        Me.BatchScore3.Name = "BatchScore3"
        Me.BatchScore3.ReadOnly = True
        Me.BatchScore3.Width = 60
        '
        'BatchScore4
        '
        Me.BatchScore4.HeaderText = "確率4"
        Me.BatchScore4.Name = "BatchScore4"
        Me.BatchScore4.ReadOnly = True
        Me.BatchScore4.Width = 60
        '
        'BatchScore5
        '
        Me.BatchScore5.HeaderText = "確率5"
        Me.BatchScore5.Name = "BatchScore5"
        Me.BatchScore5.ReadOnly = True
        Me.BatchScore5.Width = 60
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(632, 489)
        Me.TabPage1.TabIndex = 10
        Me.TabPage1.Text = "特技組み合わせ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(626, 483)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label93)
        Me.TabPage2.Controls.Add(Me.Label92)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.CheckBox5)
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Controls.Add(Me.CheckedListBox3)
        Me.TabPage2.Controls.Add(Me.CheckedListBox6)
        Me.TabPage2.Controls.Add(Me.CheckedListBox4)
        Me.TabPage2.Controls.Add(Me.CheckedListBox5)
        Me.TabPage2.Controls.Add(Me.Label91)
        Me.TabPage2.Controls.Add(Me.Label90)
        Me.TabPage2.Controls.Add(Me.NumericUpDown11)
        Me.TabPage2.Controls.Add(Me.NumericUpDown10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(618, 457)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "条件設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(262, 6)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(73, 12)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "絞り込み条件"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 6)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(127, 12)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "特技 (間隔/確率/時間)"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(358, 246)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 23)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "チェック解除"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(262, 246)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 23)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "計算開始"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(262, 167)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(159, 16)
        Me.CheckBox5.TabIndex = 7
        Me.CheckBox5.Text = "所持しているアイドルのみ"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Location = New System.Drawing.Point(6, 21)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(250, 430)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckedListBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(242, 404)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "4～9秒"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"4/超高/かなり", "4/超高/しばらく", "4/超高/少し", "4/超高/わずか", "4/超高/一瞬", "4/高/かなり", "4/高/しばらく", "4/高/少し", "4/高/わずか", "4/高/一瞬", "4/中/かなり", "4/中/しばらく", "4/中/少し", "4/中/わずか", "4/中/一瞬", "4/低/かなり", "4/低/しばらく", "4/低/少し", "4/低/わずか", "4/低/一瞬", "4/超低/かなり", "4/超低/しばらく", "4/超低/少し", "4/超低/わずか", "4/超低/一瞬", "5/超高/かなり", "5/超高/しばらく", "5/超高/少し", "5/超高/わずか", "5/超高/一瞬", "5/高/かなり", "5/高/しばらく", "5/高/少し", "5/高/わずか", "5/高/一瞬", "5/中/かなり", "5/中/しばらく", "5/中/少し", "5/中/わずか", "5/中/一瞬", "5/低/かなり", "5/低/しばらく", "5/低/少し", "5/低/わずか", "5/低/一瞬", "5/超低/かなり", "5/超低/しばらく", "5/超低/少し", "5/超低/わずか", "5/超低/一瞬", "6/超高/かなり", "6/超高/しばらく", "6/超高/少し", "6/超高/わずか", "6/超高/一瞬", "6/高/かなり", "6/高/しばらく", "6/高/少し", "6/高/わずか", "6/高/一瞬", "6/中/かなり", "6/中/しばらく", "6/中/少し", "6/中/わずか", "6/中/一瞬", "6/低/かなり", "6/低/しばらく", "6/低/少し", "6/低/わずか", "6/低/一瞬", "6/超低/かなり", "6/超低/しばらく", "6/超低/少し", "6/超低/わずか", "6/超低/一瞬", "7/超高/かなり", "7/超高/しばらく", "7/超高/少し", "7/超高/わずか", "7/超高/一瞬", "7/高/かなり", "7/高/しばらく", "7/高/少し", "7/高/わずか", "7/高/一瞬", "7/中/かなり", "7/中/しばらく", "7/中/少し", "7/中/わずか", "7/中/一瞬", "7/低/かなり", "7/低/しばらく", "7/低/少し", "7/低/わずか", "7/低/一瞬", "7/超低/かなり", "7/超低/しばらく", "7/超低/少し", "7/超低/わずか", "7/超低/一瞬", "8/超高/かなり", "8/超高/しばらく", "8/超高/少し", "8/超高/わずか", "8/超高/一瞬", "8/高/かなり", "8/高/しばらく", "8/高/少し", "8/高/わずか", "8/高/一瞬", "8/中/かなり", "8/中/しばらく", "8/中/少し", "8/中/わずか", "8/中/一瞬", "8/低/かなり", "8/低/しばらく", "8/低/少し", "8/低/わずか", "8/低/一瞬", "8/超低/かなり", "8/超低/しばらく", "8/超低/少し", "8/超低/わずか", "8/超低/一瞬", "9/超高/かなり", "9/超高/しばらく", "9/超高/少し", "9/超高/わずか", "9/超高/一瞬", "9/高/かなり", "9/高/しばらく", "9/高/少し", "9/高/わずか", "9/高/一瞬", "9/中/かなり", "9/中/しばらく", "9/中/少し", "9/中/わずか", "9/中/一瞬", "9/低/かなり", "9/低/しばらく", "9/低/少し", "9/低/わずか", "9/低/一瞬", "9/超低/かなり", "9/超低/しばらく", "9/超低/少し", "9/超低/わずか", "9/超低/一瞬"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(3, 3)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(236, 400)
        Me.CheckedListBox1.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.CheckedListBox2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(242, 404)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "10～18秒"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.FormattingEnabled = True
        Me.CheckedListBox2.Items.AddRange(New Object() {"10/超高/かなり", "10/超高/しばらく", "10/超高/少し", "10/超高/わずか", "10/超高/一瞬", "10/高/かなり", "10/高/しばらく", "10/高/少し", "10/高/わずか", "10/高/一瞬", "10/中/かなり", "10/中/しばらく", "10/中/少し", "10/中/わずか", "10/中/一瞬", "10/低/かなり", "10/低/しばらく", "10/低/少し", "10/低/わずか", "10/低/一瞬", "10/超低/かなり", "10/超低/しばらく", "10/超低/少し", "10/超低/わずか", "10/超低/一瞬", "11/超高/かなり", "11/超高/しばらく", "11/超高/少し", "11/超高/わずか", "11/超高/一瞬", "11/高/かなり", "11/高/しばらく", "11/高/少し", "11/高/わずか", "11/高/一瞬", "11/中/かなり", "11/中/しばらく", "11/中/少し", "11/中/わずか", "11/中/一瞬", "11/低/かなり", "11/低/しばらく", "11/低/少し", "11/低/わずか", "11/低/一瞬", "11/超低/かなり", "11/超低/しばらく", "11/超低/少し", "11/超低/わずか", "11/超低/一瞬", "12/超高/かなり", "12/超高/しばらく", "12/超高/少し", "12/超高/わずか", "12/超高/一瞬", "12/高/かなり", "12/高/しばらく", "12/高/少し", "12/高/わずか", "12/高/一瞬", "12/中/かなり", "12/中/しばらく", "12/中/少し", "12/中/わずか", "12/中/一瞬", "12/低/かなり", "12/低/しばらく", "12/低/少し", "12/低/わずか", "12/低/一瞬", "12/超低/かなり", "12/超低/しばらく", "12/超低/少し", "12/超低/わずか", "12/超低/一瞬", "13/超高/かなり", "13/超高/しばらく", "13/超高/少し", "13/超高/わずか", "13/超高/一瞬", "13/高/かなり", "13/高/しばらく", "13/高/少し", "13/高/わずか", "13/高/一瞬", "13/中/かなり", "13/中/しばらく", "13/中/少し", "13/中/わずか", "13/中/一瞬", "13/低/かなり", "13/低/しばらく", "13/低/少し", "13/低/わずか", "13/低/一瞬", "13/超低/かなり", "13/超低/しばらく", "13/超低/少し", "13/超低/わずか", "13/超低/一瞬", "14/超高/かなり", "14/超高/しばらく", "14/超高/少し", "14/超高/わずか", "14/超高/一瞬", "14/高/かなり", "14/高/しばらく", "14/高/少し", "14/高/わずか", "14/高/一瞬", "14/中/かなり", "14/中/しばらく", "14/中/少し", "14/中/わずか", "14/中/一瞬", "14/低/かなり", "14/低/しばらく", "14/低/少し", "14/低/わずか", "14/低/一瞬", "14/超低/かなり", "14/超低/しばらく", "14/超低/少し", "14/超低/わずか", "14/超低/一瞬", "15/超高/かなり", "15/超高/しばらく", "15/超高/少し", "15/超高/わずか", "15/超高/一瞬", "15/高/かなり", "15/高/しばらく", "15/高/少し", "15/高/わずか", "15/高/一瞬", "15/中/かなり", "15/中/しばらく", "15/中/少し", "15/中/わずか", "15/中/一瞬", "15/低/かなり", "15/低/しばらく", "15/低/少し", "15/低/わずか", "15/低/一瞬", "15/超低/かなり", "15/超低/しばらく", "15/超低/少し", "15/超低/わずか", "15/超低/一瞬", "16/超高/かなり", "16/超高/しばらく", "16/超高/少し", "16/超高/わずか", "16/超高/一瞬", "16/高/かなり", "16/高/しばらく", "16/高/少し", "16/高/わずか", "16/高/一瞬", "16/中/かなり", "16/中/しばらく", "16/中/少し", "16/中/わずか", "16/中/一瞬", "16/低/かなり", "16/低/しばらく", "16/低/少し", "16/低/わずか", "16/低/一瞬", "16/超低/かなり", "16/超低/しばらく", "16/超低/少し", "16/超低/わずか", "16/超低/一瞬", "17/超高/かなり", "17/超高/しばらく", "17/超高/少し", "17/超高/わずか", "17/超高/一瞬", "17/高/かなり", "17/高/しばらく", "17/高/少し", "17/高/わずか", "17/高/一瞬", "17/中/かなり", "17/中/しばらく", "17/中/少し", "17/中/わずか", "17/中/一瞬", "17/低/かなり", "17/低/しばらく", "17/低/少し", "17/低/わずか", "17/低/一瞬", "17/超低/かなり", "17/超低/しばらく", "17/超低/少し", "17/超低/わずか", "17/超低/一瞬", "18/超高/かなり", "18/超高/しばらく", "18/超高/少し", "18/超高/わずか", "18/超高/一瞬", "18/高/かなり", "18/高/しばらく", "18/高/少し", "18/高/わずか", "18/高/一瞬", "18/中/かなり", "18/中/しばらく", "18/中/少し", "18/中/わずか", "18/中/一瞬", "18/低/かなり", "18/低/しばらく", "18/低/少し", "18/低/わずか", "18/低/一瞬", "18/超低/かなり", "18/超低/しばらく", "18/超低/少し", "18/超低/わずか", "18/超低/一瞬"})
        Me.CheckedListBox2.Location = New System.Drawing.Point(3, 3)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(236, 400)
        Me.CheckedListBox2.TabIndex = 0
        '
        'CheckedListBox3
        '
        Me.CheckedListBox3.FormattingEnabled = True
        Me.CheckedListBox3.Items.AddRange(New Object() {"スコアアップ", "コンボボーナス", "オーバーロード", "オールラウンド", "コンセントレーション", "フォーカス", "判定強化", "コンボ継続", "ライフ回復", "ダメージガード", "スキルブースト"})
        Me.CheckedListBox3.Location = New System.Drawing.Point(262, 21)
        Me.CheckedListBox3.Name = "CheckedListBox3"
        Me.CheckedListBox3.Size = New System.Drawing.Size(140, 136)
        Me.CheckedListBox3.TabIndex = 3
        '
        'CheckedListBox6
        '
        Me.CheckedListBox6.FormattingEnabled = True
        Me.CheckedListBox6.Items.AddRange(New Object() {"キュート", "クール", "パッション"})
        Me.CheckedListBox6.Location = New System.Drawing.Point(408, 21)
        Me.CheckedListBox6.Name = "CheckedListBox6"
        Me.CheckedListBox6.Size = New System.Drawing.Size(90, 40)
        Me.CheckedListBox6.TabIndex = 4
        '
        'CheckedListBox4
        '
        Me.CheckedListBox4.FormattingEnabled = True
        Me.CheckedListBox4.Items.AddRange(New Object() {"SSR", "SR"})
        Me.CheckedListBox4.Location = New System.Drawing.Point(408, 67)
        Me.CheckedListBox4.Name = "CheckedListBox4"
        Me.CheckedListBox4.Size = New System.Drawing.Size(90, 28)
        Me.CheckedListBox4.TabIndex = 5
        '
        'CheckedListBox5
        '
        Me.CheckedListBox5.FormattingEnabled = True
        Me.CheckedListBox5.Items.AddRange(New Object() {"全アピール", "ボーカル", "ダンス", "ビジュアル", "その他"})
        Me.CheckedListBox5.Location = New System.Drawing.Point(504, 21)
        Me.CheckedListBox5.Name = "CheckedListBox5"
        Me.CheckedListBox5.Size = New System.Drawing.Size(100, 64)
        Me.CheckedListBox5.TabIndex = 6
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(262, 220)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(73, 12)
        Me.Label91.TabIndex = 10
        Me.Label91.Text = "計算時間(秒)"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(262, 195)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(73, 12)
        Me.Label90.TabIndex = 8
        Me.Label90.Text = "組み合わせ数"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(352, 218)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(60, 19)
        Me.NumericUpDown11.TabIndex = 11
        Me.NumericUpDown11.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(352, 193)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(60, 19)
        Me.NumericUpDown10.TabIndex = 9
        Me.NumericUpDown10.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(618, 457)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "計算結果"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(612, 451)
        Me.DataGridView1.TabIndex = 0
        '
        'Column15
        '
        Me.Column15.HeaderText = "No."
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 40
        '
        'Column16
        '
        Me.Column16.HeaderText = "発動確率"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Width = 60
        '
        'Column17
        '
        Me.Column17.HeaderText = "発動時間率"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.Width = 70
        '
        'Column18
        '
        Me.Column18.HeaderText = "特技1"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.Width = 90
        '
        'Column19
        '
        Me.Column19.HeaderText = "特技2"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Width = 90
        '
        'Column20
        '
        Me.Column20.HeaderText = "特技3"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.Width = 90
        '
        'Column21
        '
        Me.Column21.HeaderText = "特技4"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.Column21.Width = 90
        '
        'Column22
        '
        Me.Column22.HeaderText = "特技5"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        Me.Column22.Width = 90
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(618, 457)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "該当アイドル"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27})
        Me.DataGridView2.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(612, 451)
        Me.DataGridView2.TabIndex = 0
        '
        'Column23
        '
        Me.Column23.HeaderText = "特技1"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.Column23.Width = 110
        '
        'Column24
        '
        Me.Column24.HeaderText = "特技2"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column24.Width = 110
        '
        'Column25
        '
        Me.Column25.HeaderText = "特技3"
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.Width = 110
        '
        'Column26
        '
        Me.Column26.HeaderText = "特技4"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        Me.Column26.Width = 110
        '
        'Column27
        '
        Me.Column27.HeaderText = "特技5"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        Me.Column27.Width = 110
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.DataGridView3)
        Me.TabPage9.Controls.Add(Me.Panel16)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(632, 489)
        Me.TabPage9.TabIndex = 11
        Me.TabPage9.Text = "イベントPt計算"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.TableLayoutPanel7)
        Me.Panel16.Controls.Add(Me.Button1)
        Me.Panel16.Location = New System.Drawing.Point(3, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(626, 87)
        Me.Panel16.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "モード：アタポン"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label22, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.NumericUpDown12, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label23, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.NumericUpDown13, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label24, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label16, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label26, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label18, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label37, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label21, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label27, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label19, 3, 2)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(139, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(484, 81)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(3, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 12)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "初期ポイント"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.NumericUpDown12.Location = New System.Drawing.Point(124, 4)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(110, 19)
        Me.NumericUpDown12.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(245, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(73, 12)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "初期トークン"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.NumericUpDown13.Location = New System.Drawing.Point(366, 4)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(110, 19)
        Me.NumericUpDown13.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 34)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(73, 12)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "最終ポイント"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(124, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(7, 12)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "0"
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(245, 34)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(73, 12)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "最終トークン"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(366, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(7, 12)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "0"
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(3, 61)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(61, 12)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "プレイ回数"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(124, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(7, 12)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "0"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(245, 61)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(73, 12)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "消費スタミナ"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(366, 61)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(7, 12)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "0"
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column36})
        Me.DataGridView3.Location = New System.Drawing.Point(3, 93)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowTemplate.Height = 21
        Me.DataGridView3.Size = New System.Drawing.Size(626, 393)
        Me.DataGridView3.TabIndex = 1
        '
        'Column28
        '
        Me.Column28.HeaderText = "計算"
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        Me.Column28.Width = 40
        '
        'Column29
        '
        Me.Column29.HeaderText = "難易度"
        Me.Column29.Items.AddRange(New Object() {"Event/Mas/Mas+(150)", "Event/Pro(120)", "Event/Reg(90)", "Event/Deb(75)", "Master(19)", "Master(18)", "Pro(17)", "Pro(16)", "Pro(15)", "Regular(14)", "Regular(13)", "Regular(12)", "Debut(11)", "Debut(10)"})
        Me.Column29.Name = "Column29"
        Me.Column29.Width = 130
        '
        'Column30
        '
        Me.Column30.HeaderText = "回数"
        Me.Column30.Name = "Column30"
        Me.Column30.Width = 46
        '
        'Column31
        '
        Me.Column31.HeaderText = "倍率"
        Me.Column31.Items.AddRange(New Object() {"x4", "x2", "x1"})
        Me.Column31.Name = "Column31"
        Me.Column31.Width = 56
        '
        'Column32
        '
        Me.Column32.HeaderText = "スコア"
        Me.Column32.Items.AddRange(New Object() {"S", "A", "B", "C"})
        Me.Column32.Name = "Column32"
        Me.Column32.Width = 56
        '
        'Column33
        '
        Me.Column33.HeaderText = "報酬"
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        Me.Column33.Visible = False
        Me.Column33.Width = 40
        '
        'Column34
        '
        Me.Column34.HeaderText = "獲得ポイント"
        Me.Column34.Name = "Column34"
        Me.Column34.ReadOnly = True
        Me.Column34.Width = 76
        '
        'Column35
        '
        Me.Column35.HeaderText = "獲得トークン"
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        Me.Column35.Width = 76
        '
        'Column36
        '
        Me.Column36.HeaderText = "消費スタミナ"
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        Me.Column36.Width = 76
        '
        'ProfileTabPage
        '
        Me.ProfileTabPage.Controls.Add(Me.ProfileTabControl)
        Me.ProfileTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ProfileTabPage.Name = "ProfileTabPage"
        Me.ProfileTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ProfileTabPage.Size = New System.Drawing.Size(606, 489)
        Me.ProfileTabPage.TabIndex = 2
        Me.ProfileTabPage.Text = "プロフィール"
        Me.ProfileTabPage.UseVisualStyleBackColor = True
        '
        'ProfileTabControl
        '
        Me.ProfileTabControl.Controls.Add(Me.ProfileSubTabPage)
        Me.ProfileTabControl.Controls.Add(Me.IntroduceSubTabPage)
        Me.ProfileTabControl.Controls.Add(Me.BitrhdayTabPage)
        Me.ProfileTabControl.Controls.Add(Me.NextBirthdayTabPage)
        Me.ProfileTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfileTabControl.Location = New System.Drawing.Point(3, 3)
        Me.ProfileTabControl.Name = "ProfileTabControl"
        Me.ProfileTabControl.SelectedIndex = 0
        Me.ProfileTabControl.Size = New System.Drawing.Size(600, 483)
        Me.ProfileTabControl.TabIndex = 0
        '
        'ProfileSubTabPage
        '
        Me.ProfileSubTabPage.Controls.Add(Me.ProfileLVBGP)
        Me.ProfileSubTabPage.Controls.Add(Me.CheckedListBox7)
        Me.ProfileSubTabPage.Controls.Add(Me.ProfileTLP)
        Me.ProfileSubTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ProfileSubTabPage.Name = "ProfileSubTabPage"
        Me.ProfileSubTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ProfileSubTabPage.Size = New System.Drawing.Size(592, 457)
        Me.ProfileSubTabPage.TabIndex = 0
        Me.ProfileSubTabPage.Text = "基本情報"
        Me.ProfileSubTabPage.UseVisualStyleBackColor = True
        '
        'ProfileTLP
        '
        Me.ProfileTLP.ColumnCount = 4
        Me.ProfileTLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.ProfileTLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ProfileTLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.ProfileTLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ProfileTLP.Controls.Add(Me.ProfNameCaptionLabel, 0, 0)
        Me.ProfileTLP.Controls.Add(Me.ProfNameBox, 1, 0)
        Me.ProfileTLP.Controls.Add(Me.ProfKanaCaptionLabel, 2, 0)
        Me.ProfileTLP.Controls.Add(Me.ProfKanaLabel, 3, 0)
        Me.ProfileTLP.Controls.Add(Me.ProfAgeCaptionLabel, 0, 1)
        Me.ProfileTLP.Controls.Add(Me.ProfAgeLabel, 1, 1)
        Me.ProfileTLP.Controls.Add(Me.ProfTypeCaptionLabel, 2, 1)
        Me.ProfileTLP.Controls.Add(Me.Panel13, 3, 1)
        Me.ProfileTLP.Controls.Add(Me.ProfHeightCaptionLabel, 0, 2)
        Me.ProfileTLP.Controls.Add(Me.ProfHeightLabel, 1, 2)
        Me.ProfileTLP.Controls.Add(Me.ProfWeightCaptionLabel, 2, 2)
        Me.ProfileTLP.Controls.Add(Me.ProfWeightLabel, 3, 2)
        Me.ProfileTLP.Controls.Add(Me.ProfBloodTypeCaptionLabel, 0, 3)
        Me.ProfileTLP.Controls.Add(Me.ProfBloodTypeLabel, 1, 3)
        Me.ProfileTLP.Controls.Add(Me.ProfDominantHandCaptionLabel, 2, 3)
        Me.ProfileTLP.Controls.Add(Me.ProfDominantHandLabel, 3, 3)
        Me.ProfileTLP.Controls.Add(Me.ProfBustCaptionLabel, 0, 4)
        Me.ProfileTLP.Controls.Add(Me.ProfBustLabel, 1, 4)
        Me.ProfileTLP.Controls.Add(Me.ProfWaistCaptionLabel, 2, 4)
        Me.ProfileTLP.Controls.Add(Me.ProfWaistLabel, 3, 4)
        Me.ProfileTLP.Controls.Add(Me.Label114, 0, 5)
        Me.ProfileTLP.Controls.Add(Me.ProfHipCaptionLabel, 1, 5)
        Me.ProfileTLP.Controls.Add(Me.ProfBirthdayCaptionLabel, 2, 5)
        Me.ProfileTLP.Controls.Add(Me.ProfBirthdayLabel, 3, 5)
        Me.ProfileTLP.Controls.Add(Me.ProfSunSignCaptionLabel, 0, 6)
        Me.ProfileTLP.Controls.Add(Me.ProfSunSignLabel, 1, 6)
        Me.ProfileTLP.Controls.Add(Me.ProfBirthplaceCaptionLabel, 2, 6)
        Me.ProfileTLP.Controls.Add(Me.ProfBirthplaceLabel, 3, 6)
        Me.ProfileTLP.Controls.Add(Me.ProfHobbyCaptionLabel, 0, 7)
        Me.ProfileTLP.Controls.Add(Me.Panel14, 1, 7)
        Me.ProfileTLP.Controls.Add(Me.Panel15, 0, 8)
        Me.ProfileTLP.Location = New System.Drawing.Point(6, 6)
        Me.ProfileTLP.Name = "ProfileTLP"
        Me.ProfileTLP.RowCount = 9
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.ProfileTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ProfileTLP.Size = New System.Drawing.Size(390, 256)
        Me.ProfileTLP.TabIndex = 0
        '
        'ProfNameCaptionLabel
        '
        Me.ProfNameCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfNameCaptionLabel.AutoSize = True
        Me.ProfNameCaptionLabel.Location = New System.Drawing.Point(3, 7)
        Me.ProfNameCaptionLabel.Name = "ProfNameCaptionLabel"
        Me.ProfNameCaptionLabel.Size = New System.Drawing.Size(29, 12)
        Me.ProfNameCaptionLabel.TabIndex = 0
        Me.ProfNameCaptionLabel.Text = "名前"
        '
        'ProfNameBox
        '
        Me.ProfNameBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProfNameBox.DataSource = Me.IdolProfileBindingSource
        Me.ProfNameBox.DisplayMember = "ProfName"
        Me.ProfNameBox.FormattingEnabled = True
        Me.ProfNameBox.Location = New System.Drawing.Point(67, 3)
        Me.ProfNameBox.Name = "ProfNameBox"
        Me.ProfNameBox.Size = New System.Drawing.Size(125, 20)
        Me.ProfNameBox.TabIndex = 1
        '
        'ProfKanaCaptionLabel
        '
        Me.ProfKanaCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfKanaCaptionLabel.AutoSize = True
        Me.ProfKanaCaptionLabel.Location = New System.Drawing.Point(198, 7)
        Me.ProfKanaCaptionLabel.Name = "ProfKanaCaptionLabel"
        Me.ProfKanaCaptionLabel.Size = New System.Drawing.Size(53, 12)
        Me.ProfKanaCaptionLabel.TabIndex = 2
        Me.ProfKanaCaptionLabel.Text = "ふりがな"
        '
        'ProfKanaLabel
        '
        Me.ProfKanaLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfKanaLabel.AutoSize = True
        Me.ProfKanaLabel.Location = New System.Drawing.Point(262, 7)
        Me.ProfKanaLabel.Name = "ProfKanaLabel"
        Me.ProfKanaLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfKanaLabel.TabIndex = 3
        Me.ProfKanaLabel.Text = "-"
        '
        'ProfAgeCaptionLabel
        '
        Me.ProfAgeCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfAgeCaptionLabel.AutoSize = True
        Me.ProfAgeCaptionLabel.Location = New System.Drawing.Point(3, 33)
        Me.ProfAgeCaptionLabel.Name = "ProfAgeCaptionLabel"
        Me.ProfAgeCaptionLabel.Size = New System.Drawing.Size(29, 12)
        Me.ProfAgeCaptionLabel.TabIndex = 4
        Me.ProfAgeCaptionLabel.Text = "年齢"
        '
        'ProfAgeLabel
        '
        Me.ProfAgeLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfAgeLabel.AutoSize = True
        Me.ProfAgeLabel.Location = New System.Drawing.Point(67, 33)
        Me.ProfAgeLabel.Name = "ProfAgeLabel"
        Me.ProfAgeLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfAgeLabel.TabIndex = 5
        Me.ProfAgeLabel.Text = "-"
        '
        'ProfTypeCaptionLabel
        '
        Me.ProfTypeCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfTypeCaptionLabel.AutoSize = True
        Me.ProfTypeCaptionLabel.Location = New System.Drawing.Point(198, 33)
        Me.ProfTypeCaptionLabel.Name = "ProfTypeCaptionLabel"
        Me.ProfTypeCaptionLabel.Size = New System.Drawing.Size(41, 12)
        Me.ProfTypeCaptionLabel.TabIndex = 6
        Me.ProfTypeCaptionLabel.Text = "タイプ"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.ProfTypeLabel)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(262, 29)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(125, 20)
        Me.Panel13.TabIndex = 7
        '
        'ProfTypeLabel
        '
        Me.ProfTypeLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfTypeLabel.Location = New System.Drawing.Point(0, 0)
        Me.ProfTypeLabel.Name = "ProfTypeLabel"
        Me.ProfTypeLabel.Size = New System.Drawing.Size(125, 20)
        Me.ProfTypeLabel.TabIndex = 0
        Me.ProfTypeLabel.Text = "-"
        Me.ProfTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProfHeightCaptionLabel
        '
        Me.ProfHeightCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfHeightCaptionLabel.AutoSize = True
        Me.ProfHeightCaptionLabel.Location = New System.Drawing.Point(3, 59)
        Me.ProfHeightCaptionLabel.Name = "ProfHeightCaptionLabel"
        Me.ProfHeightCaptionLabel.Size = New System.Drawing.Size(29, 12)
        Me.ProfHeightCaptionLabel.TabIndex = 8
        Me.ProfHeightCaptionLabel.Text = "身長"
        '
        'ProfHeightLabel
        '
        Me.ProfHeightLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfHeightLabel.AutoSize = True
        Me.ProfHeightLabel.Location = New System.Drawing.Point(67, 59)
        Me.ProfHeightLabel.Name = "ProfHeightLabel"
        Me.ProfHeightLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfHeightLabel.TabIndex = 9
        Me.ProfHeightLabel.Text = "-"
        '
        'ProfWeightCaptionLabel
        '
        Me.ProfWeightCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfWeightCaptionLabel.AutoSize = True
        Me.ProfWeightCaptionLabel.Location = New System.Drawing.Point(198, 59)
        Me.ProfWeightCaptionLabel.Name = "ProfWeightCaptionLabel"
        Me.ProfWeightCaptionLabel.Size = New System.Drawing.Size(29, 12)
        Me.ProfWeightCaptionLabel.TabIndex = 10
        Me.ProfWeightCaptionLabel.Text = "体重"
        '
        'ProfWeightLabel
        '
        Me.ProfWeightLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfWeightLabel.AutoSize = True
        Me.ProfWeightLabel.Location = New System.Drawing.Point(262, 59)
        Me.ProfWeightLabel.Name = "ProfWeightLabel"
        Me.ProfWeightLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfWeightLabel.TabIndex = 11
        Me.ProfWeightLabel.Text = "-"
        '
        'ProfBloodTypeCaptionLabel
        '
        Me.ProfBloodTypeCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfBloodTypeCaptionLabel.AutoSize = True
        Me.ProfBloodTypeCaptionLabel.Location = New System.Drawing.Point(3, 85)
        Me.ProfBloodTypeCaptionLabel.Name = "ProfBloodTypeCaptionLabel"
        Me.ProfBloodTypeCaptionLabel.Size = New System.Drawing.Size(41, 12)
        Me.ProfBloodTypeCaptionLabel.TabIndex = 12
        Me.ProfBloodTypeCaptionLabel.Text = "血液型"
        '
        'ProfBloodTypeLabel
        '
        Me.ProfBloodTypeLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfBloodTypeLabel.AutoSize = True
        Me.ProfBloodTypeLabel.Location = New System.Drawing.Point(67, 85)
        Me.ProfBloodTypeLabel.Name = "ProfBloodTypeLabel"
        Me.ProfBloodTypeLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfBloodTypeLabel.TabIndex = 13
        Me.ProfBloodTypeLabel.Text = "-"
        '
        'ProfDominantHandCaptionLabel
        '
        Me.ProfDominantHandCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfDominantHandCaptionLabel.AutoSize = True
        Me.ProfDominantHandCaptionLabel.Location = New System.Drawing.Point(198, 85)
        Me.ProfDominantHandCaptionLabel.Name = "ProfDominantHandCaptionLabel"
        Me.ProfDominantHandCaptionLabel.Size = New System.Drawing.Size(41, 12)
        Me.ProfDominantHandCaptionLabel.TabIndex = 14
        Me.ProfDominantHandCaptionLabel.Text = "利き手"
        '
        'ProfDominantHandLabel
        '
        Me.ProfDominantHandLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfDominantHandLabel.AutoSize = True
        Me.ProfDominantHandLabel.Location = New System.Drawing.Point(262, 85)
        Me.ProfDominantHandLabel.Name = "ProfDominantHandLabel"
        Me.ProfDominantHandLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfDominantHandLabel.TabIndex = 15
        Me.ProfDominantHandLabel.Text = "-"
        '
        'ProfBustCaptionLabel
        '
        Me.ProfBustCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfBustCaptionLabel.AutoSize = True
        Me.ProfBustCaptionLabel.Location = New System.Drawing.Point(3, 111)
        Me.ProfBustCaptionLabel.Name = "ProfBustCaptionLabel"
        Me.ProfBustCaptionLabel.Size = New System.Drawing.Size(41, 12)
        Me.ProfBustCaptionLabel.TabIndex = 16
        Me.ProfBustCaptionLabel.Text = "バスト"
        '
        'ProfBustLabel
        '
        Me.ProfBustLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfBustLabel.AutoSize = True
        Me.ProfBustLabel.Location = New System.Drawing.Point(67, 111)
        Me.ProfBustLabel.Name = "ProfBustLabel"
        Me.ProfBustLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfBustLabel.TabIndex = 17
        Me.ProfBustLabel.Text = "-"
        '
        'ProfWaistCaptionLabel
        '
        Me.ProfWaistCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfWaistCaptionLabel.AutoSize = True
        Me.ProfWaistCaptionLabel.Location = New System.Drawing.Point(198, 111)
        Me.ProfWaistCaptionLabel.Name = "ProfWaistCaptionLabel"
        Me.ProfWaistCaptionLabel.Size = New System.Drawing.Size(53, 12)
        Me.ProfWaistCaptionLabel.TabIndex = 18
        Me.ProfWaistCaptionLabel.Text = "ウエスト"
        '
        'ProfWaistLabel
        '
        Me.ProfWaistLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfWaistLabel.AutoSize = True
        Me.ProfWaistLabel.Location = New System.Drawing.Point(262, 111)
        Me.ProfWaistLabel.Name = "ProfWaistLabel"
        Me.ProfWaistLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfWaistLabel.TabIndex = 19
        Me.ProfWaistLabel.Text = "-"
        '
        'Label114
        '
        Me.Label114.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(3, 137)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(41, 12)
        Me.Label114.TabIndex = 20
        Me.Label114.Text = "ヒップ"
        '
        'ProfHipCaptionLabel
        '
        Me.ProfHipCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfHipCaptionLabel.AutoSize = True
        Me.ProfHipCaptionLabel.Location = New System.Drawing.Point(67, 137)
        Me.ProfHipCaptionLabel.Name = "ProfHipCaptionLabel"
        Me.ProfHipCaptionLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfHipCaptionLabel.TabIndex = 21
        Me.ProfHipCaptionLabel.Text = "-"
        '
        'ProfBirthdayCaptionLabel
        '
        Me.ProfBirthdayCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfBirthdayCaptionLabel.AutoSize = True
        Me.ProfBirthdayCaptionLabel.Location = New System.Drawing.Point(198, 137)
        Me.ProfBirthdayCaptionLabel.Name = "ProfBirthdayCaptionLabel"
        Me.ProfBirthdayCaptionLabel.Size = New System.Drawing.Size(41, 12)
        Me.ProfBirthdayCaptionLabel.TabIndex = 22
        Me.ProfBirthdayCaptionLabel.Text = "誕生日"
        '
        'ProfBirthdayLabel
        '
        Me.ProfBirthdayLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfBirthdayLabel.AutoSize = True
        Me.ProfBirthdayLabel.Location = New System.Drawing.Point(262, 137)
        Me.ProfBirthdayLabel.Name = "ProfBirthdayLabel"
        Me.ProfBirthdayLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfBirthdayLabel.TabIndex = 23
        Me.ProfBirthdayLabel.Text = "-"
        '
        'ProfSunSignCaptionLabel
        '
        Me.ProfSunSignCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfSunSignCaptionLabel.AutoSize = True
        Me.ProfSunSignCaptionLabel.Location = New System.Drawing.Point(3, 163)
        Me.ProfSunSignCaptionLabel.Name = "ProfSunSignCaptionLabel"
        Me.ProfSunSignCaptionLabel.Size = New System.Drawing.Size(29, 12)
        Me.ProfSunSignCaptionLabel.TabIndex = 24
        Me.ProfSunSignCaptionLabel.Text = "星座"
        '
        'ProfSunSignLabel
        '
        Me.ProfSunSignLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfSunSignLabel.AutoSize = True
        Me.ProfSunSignLabel.Location = New System.Drawing.Point(67, 163)
        Me.ProfSunSignLabel.Name = "ProfSunSignLabel"
        Me.ProfSunSignLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfSunSignLabel.TabIndex = 25
        Me.ProfSunSignLabel.Text = "-"
        '
        'ProfBirthplaceCaptionLabel
        '
        Me.ProfBirthplaceCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfBirthplaceCaptionLabel.AutoSize = True
        Me.ProfBirthplaceCaptionLabel.Location = New System.Drawing.Point(198, 163)
        Me.ProfBirthplaceCaptionLabel.Name = "ProfBirthplaceCaptionLabel"
        Me.ProfBirthplaceCaptionLabel.Size = New System.Drawing.Size(41, 12)
        Me.ProfBirthplaceCaptionLabel.TabIndex = 26
        Me.ProfBirthplaceCaptionLabel.Text = "出身地"
        '
        'ProfBirthplaceLabel
        '
        Me.ProfBirthplaceLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfBirthplaceLabel.AutoSize = True
        Me.ProfBirthplaceLabel.Location = New System.Drawing.Point(262, 163)
        Me.ProfBirthplaceLabel.Name = "ProfBirthplaceLabel"
        Me.ProfBirthplaceLabel.Size = New System.Drawing.Size(11, 12)
        Me.ProfBirthplaceLabel.TabIndex = 27
        Me.ProfBirthplaceLabel.Text = "-"
        '
        'ProfHobbyCaptionLabel
        '
        Me.ProfHobbyCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProfHobbyCaptionLabel.AutoSize = True
        Me.ProfHobbyCaptionLabel.Location = New System.Drawing.Point(3, 194)
        Me.ProfHobbyCaptionLabel.Name = "ProfHobbyCaptionLabel"
        Me.ProfHobbyCaptionLabel.Size = New System.Drawing.Size(29, 12)
        Me.ProfHobbyCaptionLabel.TabIndex = 28
        Me.ProfHobbyCaptionLabel.Text = "趣味"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.ProfHobbyLabel)
        Me.ProfileTLP.SetColumnSpan(Me.Panel14, 3)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(67, 185)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(320, 30)
        Me.Panel14.TabIndex = 29
        '
        'ProfHobbyLabel
        '
        Me.ProfHobbyLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfHobbyLabel.Location = New System.Drawing.Point(0, 0)
        Me.ProfHobbyLabel.Name = "ProfHobbyLabel"
        Me.ProfHobbyLabel.Size = New System.Drawing.Size(320, 30)
        Me.ProfHobbyLabel.TabIndex = 0
        Me.ProfHobbyLabel.Text = "-"
        Me.ProfHobbyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.ProfCautionLabel)
        Me.ProfileTLP.SetColumnSpan(Me.Panel15, 4)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 221)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(384, 32)
        Me.Panel15.TabIndex = 30
        '
        'ProfCautionLabel
        '
        Me.ProfCautionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfCautionLabel.Location = New System.Drawing.Point(0, 0)
        Me.ProfCautionLabel.Name = "ProfCautionLabel"
        Me.ProfCautionLabel.Size = New System.Drawing.Size(384, 32)
        Me.ProfCautionLabel.TabIndex = 0
        Me.ProfCautionLabel.Text = "※項目名をクリックすると、同じ値のアイドルを右の一覧に表示します"
        Me.ProfCautionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckedListBox7
        '
        Me.CheckedListBox7.FormattingEnabled = True
        Me.CheckedListBox7.Location = New System.Drawing.Point(6, 268)
        Me.CheckedListBox7.Name = "CheckedListBox7"
        Me.CheckedListBox7.Size = New System.Drawing.Size(390, 172)
        Me.CheckedListBox7.TabIndex = 1
        '
        'ProfileLVBGP
        '
        Me.ProfileLVBGP.Controls.Add(Me.ProfileListView)
        Me.ProfileLVBGP.Location = New System.Drawing.Point(402, 6)
        Me.ProfileLVBGP.Name = "ProfileLVBGP"
        Me.ProfileLVBGP.Size = New System.Drawing.Size(184, 445)
        Me.ProfileLVBGP.TabIndex = 2
        '
        'ProfileListView
        '
        Me.ProfileListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13})
        Me.ProfileListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfileListView.Location = New System.Drawing.Point(0, 0)
        Me.ProfileListView.Name = "ProfileListView"
        Me.ProfileListView.Size = New System.Drawing.Size(184, 445)
        Me.ProfileListView.TabIndex = 0
        Me.ProfileListView.UseCompatibleStateImageBehavior = False
        Me.ProfileListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Name = "ColumnHeader13"
        Me.ColumnHeader13.Text = "カード"
        Me.ColumnHeader13.Width = 160
        '
        'IntroduceSubTabPage
        '
        Me.IntroduceSubTabPage.Controls.Add(Me.TableLayoutPanel6)
        Me.IntroduceSubTabPage.Controls.Add(Me.ComboBox1)
        Me.IntroduceSubTabPage.Location = New System.Drawing.Point(4, 22)
        Me.IntroduceSubTabPage.Name = "IntroduceSubTabPage"
        Me.IntroduceSubTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.IntroduceSubTabPage.Size = New System.Drawing.Size(592, 457)
        Me.IntroduceSubTabPage.TabIndex = 1
        Me.IntroduceSubTabPage.Text = "紹介"
        Me.IntroduceSubTabPage.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox1.TabIndex = 0
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 4
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel11, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Button8, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Button9, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Button10, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Button11, 3, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Button12, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Button13, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Button14, 2, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel12, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Button15, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel4, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Button17, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel5, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.Button16, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel6, 1, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.Button18, 0, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel7, 1, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.Button19, 0, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel8, 1, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.Button20, 0, 10)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel9, 1, 10)
        Me.TableLayoutPanel6.Controls.Add(Me.Button21, 0, 11)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel10, 1, 11)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(6, 32)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 12
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(580, 378)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label94)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel1, 4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(574, 18)
        Me.Panel1.TabIndex = 0
        '
        'Label94
        '
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Location = New System.Drawing.Point(0, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(574, 18)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "-"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label102)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel11, 4)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(3, 27)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(574, 54)
        Me.Panel11.TabIndex = 1
        '
        'Label102
        '
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Location = New System.Drawing.Point(0, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(574, 54)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "-"
        '
        'Button8
        '
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.Location = New System.Drawing.Point(3, 87)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(139, 24)
        Me.Button8.TabIndex = 2
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button9.Location = New System.Drawing.Point(148, 87)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(139, 24)
        Me.Button9.TabIndex = 3
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button10.Location = New System.Drawing.Point(293, 87)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(139, 24)
        Me.Button10.TabIndex = 4
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button11.Location = New System.Drawing.Point(438, 87)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(139, 24)
        Me.Button11.TabIndex = 5
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button12.Location = New System.Drawing.Point(3, 117)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(139, 24)
        Me.Button12.TabIndex = 6
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button13.Location = New System.Drawing.Point(148, 117)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(139, 24)
        Me.Button13.TabIndex = 7
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button14.Location = New System.Drawing.Point(293, 117)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(139, 24)
        Me.Button14.TabIndex = 8
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label103)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel12, 4)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 147)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(574, 18)
        Me.Panel12.TabIndex = 9
        '
        'Label103
        '
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Location = New System.Drawing.Point(0, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(574, 18)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "このアイドルを紹介しているアイドル"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button15
        '
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button15.Location = New System.Drawing.Point(3, 171)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(139, 24)
        Me.Button15.TabIndex = 10
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label95)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel4, 3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(148, 171)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(429, 24)
        Me.Panel4.TabIndex = 11
        '
        'Label95
        '
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Location = New System.Drawing.Point(0, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(429, 24)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "-"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button17
        '
        Me.Button17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button17.Location = New System.Drawing.Point(3, 201)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(139, 24)
        Me.Button17.TabIndex = 12
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label96)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel5, 3)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(148, 201)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(429, 24)
        Me.Panel5.TabIndex = 13
        '
        'Label96
        '
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.Location = New System.Drawing.Point(0, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(429, 24)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "-"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button16
        '
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button16.Location = New System.Drawing.Point(3, 231)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(139, 24)
        Me.Button16.TabIndex = 14
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label97)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel6, 3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(148, 231)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(429, 24)
        Me.Panel6.TabIndex = 15
        '
        'Label97
        '
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Location = New System.Drawing.Point(0, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(429, 24)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "-"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button18
        '
        Me.Button18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button18.Location = New System.Drawing.Point(3, 261)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(139, 24)
        Me.Button18.TabIndex = 16
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label98)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel7, 3)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(148, 261)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(429, 24)
        Me.Panel7.TabIndex = 17
        '
        'Label98
        '
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Location = New System.Drawing.Point(0, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(429, 24)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "-"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button19
        '
        Me.Button19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button19.Location = New System.Drawing.Point(3, 291)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(139, 24)
        Me.Button19.TabIndex = 18
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label99)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel8, 3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(148, 291)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(429, 24)
        Me.Panel8.TabIndex = 19
        '
        'Label99
        '
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.Location = New System.Drawing.Point(0, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(429, 24)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "-"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button20
        '
        Me.Button20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button20.Location = New System.Drawing.Point(3, 321)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(139, 24)
        Me.Button20.TabIndex = 20
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label100)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel9, 3)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(148, 321)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(429, 24)
        Me.Panel9.TabIndex = 21
        '
        'Label100
        '
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.Location = New System.Drawing.Point(0, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(429, 24)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "-"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button21
        '
        Me.Button21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button21.Location = New System.Drawing.Point(3, 351)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(139, 24)
        Me.Button21.TabIndex = 22
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label101)
        Me.TableLayoutPanel6.SetColumnSpan(Me.Panel10, 3)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(148, 351)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(429, 24)
        Me.Panel10.TabIndex = 23
        '
        'Label101
        '
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Location = New System.Drawing.Point(0, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(429, 24)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "-"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BitrhdayTabPage
        '
        Me.BitrhdayTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BitrhdayTabPage.Name = "BitrhdayTabPage"
        Me.BitrhdayTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BitrhdayTabPage.Size = New System.Drawing.Size(592, 457)
        Me.BitrhdayTabPage.TabIndex = 2
        Me.BitrhdayTabPage.Text = "今日の誕生日"
        Me.BitrhdayTabPage.UseVisualStyleBackColor = True
        '
        'NextBirthdayTabPage
        '
        Me.NextBirthdayTabPage.Location = New System.Drawing.Point(4, 22)
        Me.NextBirthdayTabPage.Name = "NextBirthdayTabPage"
        Me.NextBirthdayTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.NextBirthdayTabPage.Size = New System.Drawing.Size(592, 457)
        Me.NextBirthdayTabPage.TabIndex = 3
        Me.NextBirthdayTabPage.Text = "次の誕生日"
        Me.NextBirthdayTabPage.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1264, 761)
        Me.Controls.Add(Me.MusicGroup)
        Me.Controls.Add(Me.RoomGroup)
        Me.Controls.Add(Me.CenterGroup)
        Me.Controls.Add(Me.EventGroup)
        Me.Controls.Add(Me.CalcButton)
        Me.Controls.Add(Me.CoopModeBox)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.AppealBox)
        Me.Controls.Add(Me.SimpleScoreBox)
        Me.Controls.Add(Me.DetailScoreBox)
        Me.Controls.Add(Me.SetPotentialGroupBox)
        Me.Controls.Add(Me.SetAblLvButton)
        Me.Controls.Add(Me.SetPotentialButton)
        Me.Controls.Add(Me.CaptureButton)
        Me.Controls.Add(Me.CopyButton)
        Me.Controls.Add(Me.MemberTab)
        Me.Controls.Add(Me.IdolListTab)
        Me.Controls.Add(Me.IdolListView)
        Me.Controls.Add(Me.NotesListView)
        Me.Controls.Add(Me.TempNotesListView)
        Me.Name = "Form1"
        Me.Text = "CGCalc"
        CType(Me.RoomCuUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomCoUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomPaUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventEffectUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetPtVoUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetPtDaUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetPtViUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetPtLifeUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdolDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdolListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MusicListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PotentialDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PotentialDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdolPotentialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdolIntroduceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdolProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MusicGroup.ResumeLayout(False)
        Me.MusicGroup.PerformLayout()
        Me.RoomGroup.ResumeLayout(False)
        Me.RoomGroup.PerformLayout()
        Me.CenterGroup.ResumeLayout(False)
        Me.CenterGroup.PerformLayout()
        Me.EventGroup.ResumeLayout(False)
        Me.EventGroup.PerformLayout()
        Me.AppealBox.ResumeLayout(False)
        Me.AppealBox.PerformLayout()
        Me.SimpleScoreBox.ResumeLayout(False)
        Me.SimpleScoreBox.PerformLayout()
        Me.DetailScoreBox.ResumeLayout(False)
        Me.DetailScoreBox.PerformLayout()
        Me.SetPotentialGroupBox.ResumeLayout(False)
        Me.SetPotentialGroupBox.PerformLayout()
        Me.MemberTab.ResumeLayout(False)
        Me.MainTabPage.ResumeLayout(False)
        Me.SupportTabPage.ResumeLayout(False)
        Me.IdolListTab.ResumeLayout(False)
        Me.IdolListTabPage.ResumeLayout(False)
        Me.IdolListTabPage.PerformLayout()
        Me.IdolListHeadToolStrip.ResumeLayout(False)
        Me.IdolListHeadToolStrip.PerformLayout()
        CType(Me.IdolDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PotentialTabPage.ResumeLayout(False)
        Me.PotentialTabPage.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.PotentialDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MemberSetContextMenuStrip.ResumeLayout(False)
        Me.MainGuestContextMenuStrip.ResumeLayout(False)
        Me.SupportContextMenuStrip.ResumeLayout(False)
        CType(Me.ScaleNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AblIDolPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AblTgtPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AblLifePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FavoriteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoFormationMaxOverloadUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoFormationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverSupportNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddIdol_IdolNumNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MusicDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AbilityDrawPanel.ResumeLayout(False)
        Me.AbilityTabPage.ResumeLayout(False)
        Me.AbilityTabPage.PerformLayout()
        Me.UnitTabPage.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.AutoFormationOptionBox.ResumeLayout(False)
        Me.AutoFormationOptionBox.PerformLayout()
        Me.AutoFormationTabPage.ResumeLayout(False)
        Me.AutoFormationTabPage.PerformLayout()
        Me.UpdateBox.ResumeLayout(False)
        Me.UpdateBox.PerformLayout()
        Me.OtherSettingBox.ResumeLayout(False)
        Me.OtherSettingBox.PerformLayout()
        Me.AddIdolBox.ResumeLayout(False)
        Me.AddIdolBox.PerformLayout()
        Me.DataEditTabPage.ResumeLayout(False)
        Me.DataEditTabPage.PerformLayout()
        Me.MusicListTabPage.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TSupportTabPage.ResumeLayout(False)
        Me.TSupportTabPage.PerformLayout()
        CType(Me.CaravanStarRankBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaravanMedalUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainer1Lv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainer1Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainer2Lv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainer2Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainer3Lv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainer3Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainer4Lv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainer4Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CaravanTabPage.ResumeLayout(False)
        Me.CaravanTabPage.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.SkillTrainingTabPage.ResumeLayout(False)
        Me.SkillTrainingTabPage.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.StatisticsTabPage.ResumeLayout(False)
        Me.StatisticsTabPage.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.BatchCalcTabPage.ResumeLayout(False)
        Me.BatchCalcTabPage.PerformLayout()
        Me.BatchGroupBox.ResumeLayout(False)
        Me.BatchGroupBox.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProfileTabPage.ResumeLayout(False)
        Me.ProfileTabControl.ResumeLayout(False)
        Me.ProfileSubTabPage.ResumeLayout(False)
        Me.ProfileTLP.ResumeLayout(False)
        Me.ProfileTLP.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.ProfileLVBGP.ResumeLayout(False)
        Me.IntroduceSubTabPage.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
