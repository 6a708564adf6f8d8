Partial Class Form1
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPagePlayer = New System.Windows.Forms.TabPage
        Me.PlayerLegGroupBox = New System.Windows.Forms.GroupBox
        Me.PlayerLegTypeLabel = New System.Windows.Forms.Label
        Me.PlayerLegColorLabel = New System.Windows.Forms.Label
        Me.PlayerLegTypeComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerLegColorComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerBodyGroupBox = New System.Windows.Forms.GroupBox
        Me.PlayerBodyTypeLabel = New System.Windows.Forms.Label
        Me.PlayerBodyColorLabel = New System.Windows.Forms.Label
        Me.PlayerBodyTypeComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerBodyColorComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerTwoHandGroupBox = New System.Windows.Forms.GroupBox
        Me.PlayerTwoHandWeaponLabel = New System.Windows.Forms.Label
        Me.PlayerTwoHandShieldLabel = New System.Windows.Forms.Label
        Me.PlayerTwoHandAttributeLabel = New System.Windows.Forms.Label
        Me.PlayerTwoHandWeaponComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerTwoHandShieldComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerTwoHandAttributeComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerHairGroupBox = New System.Windows.Forms.GroupBox
        Me.PlayerHairStyleLabel = New System.Windows.Forms.Label
        Me.PlayerHairColorLabel = New System.Windows.Forms.Label
        Me.PlayerHairColorComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerHairStyleRightArrowButton = New System.Windows.Forms.Button
        Me.PlayerHairStyleLeftArrowButton = New System.Windows.Forms.Button
        Me.PlayerGenderGroupBox = New System.Windows.Forms.GroupBox
        Me.PlayerGenderFemaleRadioButton = New System.Windows.Forms.RadioButton
        Me.PlayerGenderMaleRadioButton = New System.Windows.Forms.RadioButton
        Me.PlayerSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.PlayerSavePanel = New System.Windows.Forms.Panel
        Me.PlayerSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.PlayerSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.PlayerSaveButton = New System.Windows.Forms.Button
        Me.PlayerSaveTextBox = New System.Windows.Forms.TextBox
        Me.PlayerCornerGroupBox = New System.Windows.Forms.GroupBox
        Me.PlayerCornerRightRadioButton = New System.Windows.Forms.RadioButton
        Me.PlayerCornerBottomRadioButton = New System.Windows.Forms.RadioButton
        Me.PlayerCornerTopRadioButton = New System.Windows.Forms.RadioButton
        Me.PlayerCornerRadioButtonLeft = New System.Windows.Forms.RadioButton
        Me.PlayerPoseGroupBox = New System.Windows.Forms.GroupBox
        Me.PlayerPoseComboBox = New System.Windows.Forms.ComboBox
        Me.PlayerPoseRadioButton3 = New System.Windows.Forms.RadioButton
        Me.PlayerPoseRadioButton2 = New System.Windows.Forms.RadioButton
        Me.PlayerPoseRadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPageMonster = New System.Windows.Forms.TabPage
        Me.MonsterSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.MonsterSavePanel = New System.Windows.Forms.Panel
        Me.MonsterSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.MonsterSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.MonsterSaveButton = New System.Windows.Forms.Button
        Me.MonsterSaveTextBox = New System.Windows.Forms.TextBox
        Me.MonsterCornerGroupBox = New System.Windows.Forms.GroupBox
        Me.MonsterCornerRightRadioButton = New System.Windows.Forms.RadioButton
        Me.MonsterCornerBottomRadioButton = New System.Windows.Forms.RadioButton
        Me.MonsterCornerTopRadioButton = New System.Windows.Forms.RadioButton
        Me.MonsterCornerLeftRadioButton = New System.Windows.Forms.RadioButton
        Me.MonsterPoseGroupBox = New System.Windows.Forms.GroupBox
        Me.MonsterPoseComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterPoseRadioButton3 = New System.Windows.Forms.RadioButton
        Me.MonsterPoseRadioButton2 = New System.Windows.Forms.RadioButton
        Me.MonsterPoseRadioButton1 = New System.Windows.Forms.RadioButton
        Me.MonsterNameGroupBox = New System.Windows.Forms.GroupBox
        Me.MonsterNameWaComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameSoulComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameRaComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameMaComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameHaComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameNaComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameTaComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameSaComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameKaComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameWaLabel = New System.Windows.Forms.Label
        Me.MonsterNameSoulLabel = New System.Windows.Forms.Label
        Me.MonsterNameRaLabel = New System.Windows.Forms.Label
        Me.MonsterNameMaLabel = New System.Windows.Forms.Label
        Me.MonsterNameHaLabel = New System.Windows.Forms.Label
        Me.MonsterNameNaLabel = New System.Windows.Forms.Label
        Me.MonsterNameTaLabel = New System.Windows.Forms.Label
        Me.MonsterNameSaLabel = New System.Windows.Forms.Label
        Me.MonsterNameKaLabel = New System.Windows.Forms.Label
        Me.MonsterNameAComboBox = New System.Windows.Forms.ComboBox
        Me.MonsterNameALabel = New System.Windows.Forms.Label
        Me.TabPageNpc = New System.Windows.Forms.TabPage
        Me.NpcSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.NpcSavePanel = New System.Windows.Forms.Panel
        Me.NpcSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.NpcSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.NpcSaveButton = New System.Windows.Forms.Button
        Me.NpcSaveTextBox = New System.Windows.Forms.TextBox
        Me.NpcCornerGroupBox = New System.Windows.Forms.GroupBox
        Me.NpcCornerRightRadioButton = New System.Windows.Forms.RadioButton
        Me.NpcCornerBottomRadioButton = New System.Windows.Forms.RadioButton
        Me.NpcCornerTopRadioButton = New System.Windows.Forms.RadioButton
        Me.NpcCornerLeftRadioButton = New System.Windows.Forms.RadioButton
        Me.NpcPoseGroupBox = New System.Windows.Forms.GroupBox
        Me.NpcPoseComboBox = New System.Windows.Forms.ComboBox
        Me.NpcPoseRadioButton3 = New System.Windows.Forms.RadioButton
        Me.NpcPoseRadioButton2 = New System.Windows.Forms.RadioButton
        Me.NpcPoseRadioButton1 = New System.Windows.Forms.RadioButton
        Me.NpcNameGroupBox = New System.Windows.Forms.GroupBox
        Me.NpcNameOtherComboBox = New System.Windows.Forms.ComboBox
        Me.NpcNameInstitutionComboBox = New System.Windows.Forms.ComboBox
        Me.NpcNameFlagComboBox = New System.Windows.Forms.ComboBox
        Me.NpcNameAnotherComboBox = New System.Windows.Forms.ComboBox
        Me.NpcNameGuildMasterComboBox = New System.Windows.Forms.ComboBox
        Me.NpcNameClerkComboBox = New System.Windows.Forms.ComboBox
        Me.NpcNameOtherLabel = New System.Windows.Forms.Label
        Me.NpcNameInstitutionLabel = New System.Windows.Forms.Label
        Me.NpcNameFlagLabel = New System.Windows.Forms.Label
        Me.NpcNameAnotherLabel = New System.Windows.Forms.Label
        Me.NpcNameGuildMasterLabel = New System.Windows.Forms.Label
        Me.NpcNameClerkLabel = New System.Windows.Forms.Label
        Me.TabPageEquipment = New System.Windows.Forms.TabPage
        Me.EquipmentSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.EquipmentSavePanel = New System.Windows.Forms.Panel
        Me.EquipmentSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.EquipmentSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.EquipmentSaveButton = New System.Windows.Forms.Button
        Me.EquipmentSaveTextBox = New System.Windows.Forms.TextBox
        Me.EquipmentNameGroupBox = New System.Windows.Forms.GroupBox
        Me.EquipmentNameShoesColorComboBox = New System.Windows.Forms.ComboBox
        Me.EquipmentNameArmorColorComboBox = New System.Windows.Forms.ComboBox
        Me.EquipmentNameShoesComboBox = New System.Windows.Forms.ComboBox
        Me.EquipmentNameNecklaceComboBox = New System.Windows.Forms.ComboBox
        Me.EquipmentNameRingComboBox = New System.Windows.Forms.ComboBox
        Me.EquipmentNameArmorComboBox = New System.Windows.Forms.ComboBox
        Me.EquipmentNameShieldComboBox = New System.Windows.Forms.ComboBox
        Me.EquipmentNameShoesColorLabel = New System.Windows.Forms.Label
        Me.EquipmentNameWeaponComboBox = New System.Windows.Forms.ComboBox
        Me.EquipmentNameArmorColorLabel = New System.Windows.Forms.Label
        Me.EquipmentNameNecklaceLabel = New System.Windows.Forms.Label
        Me.EquipmentNameRingLabel = New System.Windows.Forms.Label
        Me.EquipmentNameShoesLabel = New System.Windows.Forms.Label
        Me.EquipmentNameArmorLabel = New System.Windows.Forms.Label
        Me.EquipmentNameShieldLabel = New System.Windows.Forms.Label
        Me.EquipmentNameWeaponLabel = New System.Windows.Forms.Label
        Me.EquipmentNameArmorColorPanel = New System.Windows.Forms.Panel
        Me.EquipmentNameArmorGenderMaleRadioButton = New System.Windows.Forms.RadioButton
        Me.EquipmentNameArmorGenderFemaleRadioButton = New System.Windows.Forms.RadioButton
        Me.EquipmentNameShoesColorPanel = New System.Windows.Forms.Panel
        Me.EquipmentNameShoesGenderMaleRadioButton = New System.Windows.Forms.RadioButton
        Me.EquipmentNameShoesGenderFemaleRadioButton = New System.Windows.Forms.RadioButton
        Me.TabPageItem = New System.Windows.Forms.TabPage
        Me.ItemSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.ItemSavePanel = New System.Windows.Forms.Panel
        Me.ItemSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.ItemSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.ItemSaveButton = New System.Windows.Forms.Button
        Me.ItemSaveTextBox = New System.Windows.Forms.TextBox
        Me.ItemNameGroupBox = New System.Windows.Forms.GroupBox
        Me.ItemNameKoreaComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameMallComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameMaterialComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameEventComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameSoulComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameJewelComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameGeneralComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameMedicineAlchemyComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameDyeComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameMedicineComboBox = New System.Windows.Forms.ComboBox
        Me.ItemNameKoreaLabel = New System.Windows.Forms.Label
        Me.ItemNameMallLabel = New System.Windows.Forms.Label
        Me.ItemNameMaterialLabel = New System.Windows.Forms.Label
        Me.ItemNameEventLabel = New System.Windows.Forms.Label
        Me.ItemNameSoulLabel = New System.Windows.Forms.Label
        Me.ItemNameJewelLabel = New System.Windows.Forms.Label
        Me.ItemNameGeneralLabel = New System.Windows.Forms.Label
        Me.ItemNameMedicineAlchemyLabel = New System.Windows.Forms.Label
        Me.ItemNameDyeLabel = New System.Windows.Forms.Label
        Me.ItemNameMedicineLabel = New System.Windows.Forms.Label
        Me.TabPageGuildMark = New System.Windows.Forms.TabPage
        Me.GuildMarkSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.GuildMarkSavePanel = New System.Windows.Forms.Panel
        Me.GuildMarkSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.GuildMarkSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.GuildMarkSaveButton = New System.Windows.Forms.Button
        Me.GuildMarkSaveTextBox = New System.Windows.Forms.TextBox
        Me.GuildMarkNameGroupBox = New System.Windows.Forms.GroupBox
        Me.GuildMarkNameListBox = New System.Windows.Forms.ListBox
        Me.TabPageMap = New System.Windows.Forms.TabPage
        Me.MapNameGroupBox = New System.Windows.Forms.GroupBox
        Me.MapNameBuildingComboBox = New System.Windows.Forms.ComboBox
        Me.MapNameToolComboBox = New System.Windows.Forms.ComboBox
        Me.MapNameFigureComboBox = New System.Windows.Forms.ComboBox
        Me.MapNamePlantComboBox = New System.Windows.Forms.ComboBox
        Me.MapNameBuildingLabel = New System.Windows.Forms.Label
        Me.MapNameToolLabel = New System.Windows.Forms.Label
        Me.MapNameFigureLabel = New System.Windows.Forms.Label
        Me.MapNamePlantLabel = New System.Windows.Forms.Label
        Me.MapSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.MapSavePanel = New System.Windows.Forms.Panel
        Me.MapSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.MapSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.MapSaveButton = New System.Windows.Forms.Button
        Me.MapSaveTextBox = New System.Windows.Forms.TextBox
        Me.TabPageObject = New System.Windows.Forms.TabPage
        Me.ObjectFrameGroupBox = New System.Windows.Forms.GroupBox
        Me.ObjectFrameRightArrowButton = New System.Windows.Forms.Button
        Me.ObjectFrameLeftArrowButton = New System.Windows.Forms.Button
        Me.ObjectFrameTextBox = New System.Windows.Forms.TextBox
        Me.ObjectSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.ObjectSavePanel = New System.Windows.Forms.Panel
        Me.ObjectSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.ObjectSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.ObjectSaveButton = New System.Windows.Forms.Button
        Me.ObjectSaveTextBox = New System.Windows.Forms.TextBox
        Me.ObjectNameGroupBox = New System.Windows.Forms.GroupBox
        Me.ObjectNameListBox = New System.Windows.Forms.ListBox
        Me.TabPageMagic = New System.Windows.Forms.TabPage
        Me.MagicSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.MagicSavePanel = New System.Windows.Forms.Panel
        Me.MagicSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.MagicSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.MagicSaveButton = New System.Windows.Forms.Button
        Me.MagicSaveTextBox = New System.Windows.Forms.TextBox
        Me.MagicFrameGroupBox = New System.Windows.Forms.GroupBox
        Me.MagicFrameRightArrowButton = New System.Windows.Forms.Button
        Me.MagicFrameLeftArrowButton = New System.Windows.Forms.Button
        Me.MagicFrameTextBox = New System.Windows.Forms.TextBox
        Me.MagicCornerGroupBox = New System.Windows.Forms.GroupBox
        Me.MagicPatternGroupBox = New System.Windows.Forms.GroupBox
        Me.MagicPatternRadioButton2 = New System.Windows.Forms.RadioButton
        Me.MagicPatternRadioButton1 = New System.Windows.Forms.RadioButton
        Me.MagicCornerRightRadioButton = New System.Windows.Forms.RadioButton
        Me.MagicCornerBottomRadioButton = New System.Windows.Forms.RadioButton
        Me.MagicCornerTopRadioButton = New System.Windows.Forms.RadioButton
        Me.MagicCornerLeftRadioButton = New System.Windows.Forms.RadioButton
        Me.MagicNameGroupBox = New System.Windows.Forms.GroupBox
        Me.MagicNameHolyComboBox = New System.Windows.Forms.ComboBox
        Me.MagicNameSupportComboBox = New System.Windows.Forms.ComboBox
        Me.MagicNameIceComboBox = New System.Windows.Forms.ComboBox
        Me.MagicNameFireComboBox = New System.Windows.Forms.ComboBox
        Me.MagicNameHolyLabel = New System.Windows.Forms.Label
        Me.MagicNameSupportLabel = New System.Windows.Forms.Label
        Me.MagicNameIceLabel = New System.Windows.Forms.Label
        Me.MagicNameFireLabel = New System.Windows.Forms.Label
        Me.TabPageSong = New System.Windows.Forms.TabPage
        Me.SongSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.SongSavePanel = New System.Windows.Forms.Panel
        Me.SongSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.SongSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.SongSaveButton = New System.Windows.Forms.Button
        Me.SongSaveTextBox = New System.Windows.Forms.TextBox
        Me.SongFrameGroupBox = New System.Windows.Forms.GroupBox
        Me.SongFrameRightArrowButton = New System.Windows.Forms.Button
        Me.SongFrameLeftArrowButton = New System.Windows.Forms.Button
        Me.SongFrameTextBox = New System.Windows.Forms.TextBox
        Me.SongPatternGroupBox = New System.Windows.Forms.GroupBox
        Me.SongPatternRadioButton2 = New System.Windows.Forms.RadioButton
        Me.SongPatternRadioButton1 = New System.Windows.Forms.RadioButton
        Me.SongNameGroupBox = New System.Windows.Forms.GroupBox
        Me.SongNameComboBox = New System.Windows.Forms.ComboBox
        Me.SongNameLabel = New System.Windows.Forms.Label
        Me.TabPageTrap = New System.Windows.Forms.TabPage
        Me.TrapSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.TrapSavePanel = New System.Windows.Forms.Panel
        Me.TrapSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.TrapSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.TrapSaveButton = New System.Windows.Forms.Button
        Me.TrapSaveTextBox = New System.Windows.Forms.TextBox
        Me.TrapFrameGroupBox = New System.Windows.Forms.GroupBox
        Me.TrapFrameRightArrowButton = New System.Windows.Forms.Button
        Me.TrapFrameLeftArrowButton = New System.Windows.Forms.Button
        Me.TrapFrameTextBox = New System.Windows.Forms.TextBox
        Me.TrapNameGroupBox = New System.Windows.Forms.GroupBox
        Me.TrapNameComboBox = New System.Windows.Forms.ComboBox
        Me.TrapNameLabel = New System.Windows.Forms.Label
        Me.TabPageSkill = New System.Windows.Forms.TabPage
        Me.SkillSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.SkillSavePanel = New System.Windows.Forms.Panel
        Me.SkillSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.SkillSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.SkillSaveButton = New System.Windows.Forms.Button
        Me.SkillSaveTextBox = New System.Windows.Forms.TextBox
        Me.SkillNameGroupBox = New System.Windows.Forms.GroupBox
        Me.SkillNameSongComboBox = New System.Windows.Forms.ComboBox
        Me.SkillNameHolyComboBox = New System.Windows.Forms.ComboBox
        Me.SkillNameSongLabel = New System.Windows.Forms.Label
        Me.SkillNameHolyLabel = New System.Windows.Forms.Label
        Me.SkillNameSupportComboBox = New System.Windows.Forms.ComboBox
        Me.SkillNameSupportLabel = New System.Windows.Forms.Label
        Me.SkillNameIceComboBox = New System.Windows.Forms.ComboBox
        Me.SkillNameIceLabel = New System.Windows.Forms.Label
        Me.SkillNameFireComboBox = New System.Windows.Forms.ComboBox
        Me.SkillNameFireLabel = New System.Windows.Forms.Label
        Me.SkillNameJobComboBox = New System.Windows.Forms.ComboBox
        Me.SkillNameJobLabel = New System.Windows.Forms.Label
        Me.TabPageOther = New System.Windows.Forms.TabPage
        Me.OtherSaveGroupBox = New System.Windows.Forms.GroupBox
        Me.OtherSavePanel = New System.Windows.Forms.Panel
        Me.OtherSaveBmpRadioButton = New System.Windows.Forms.RadioButton
        Me.OtherSavePngRadioButton = New System.Windows.Forms.RadioButton
        Me.OtherSaveButton = New System.Windows.Forms.Button
        Me.OtherSaveTextBox = New System.Windows.Forms.TextBox
        Me.OtherFrameGroupBox = New System.Windows.Forms.GroupBox
        Me.OtherFrameRightArrowButton = New System.Windows.Forms.Button
        Me.OtherFrameLeftArrowButton = New System.Windows.Forms.Button
        Me.OtherFrameTextBox = New System.Windows.Forms.TextBox
        Me.OtherNameGroupBox = New System.Windows.Forms.GroupBox
        Me.OtherNameEtcetraComboBox = New System.Windows.Forms.ComboBox
        Me.OtherNameEtcetraLabel = New System.Windows.Forms.Label
        Me.OtherNameDropItemComboBox = New System.Windows.Forms.ComboBox
        Me.OtherNameDropItemLabel = New System.Windows.Forms.Label
        Me.OtherNameMouseCursorComboBox = New System.Windows.Forms.ComboBox
        Me.OtherNameMouseCursorLabel = New System.Windows.Forms.Label
        Me.OtherNameEffectComboBox = New System.Windows.Forms.ComboBox
        Me.OtherNameEffectLabel = New System.Windows.Forms.Label
        Me.BackColorGroupBox = New System.Windows.Forms.GroupBox
        Me.BackGroundImageButton17 = New System.Windows.Forms.Button
        Me.BackGroundImageButton16 = New System.Windows.Forms.Button
        Me.BackGroundImageButton15 = New System.Windows.Forms.Button
        Me.BackGroundImageButton14 = New System.Windows.Forms.Button
        Me.BackGroundImageButton20 = New System.Windows.Forms.Button
        Me.BackGroundImageButton13 = New System.Windows.Forms.Button
        Me.BackGroundImageButton19 = New System.Windows.Forms.Button
        Me.BackGroundImageButton12 = New System.Windows.Forms.Button
        Me.BackGroundImageButton18 = New System.Windows.Forms.Button
        Me.BackGroundImageButton11 = New System.Windows.Forms.Button
        Me.BackGroundImageButton10 = New System.Windows.Forms.Button
        Me.BackGroundImageButton09 = New System.Windows.Forms.Button
        Me.BackGroundImageButton08 = New System.Windows.Forms.Button
        Me.BackGroundImageButton07 = New System.Windows.Forms.Button
        Me.BackGroundImageButton06 = New System.Windows.Forms.Button
        Me.BackGroundImageButton05 = New System.Windows.Forms.Button
        Me.BackGroundImageButton04 = New System.Windows.Forms.Button
        Me.BackGroundImageButton03 = New System.Windows.Forms.Button
        Me.BackGroundImageButton02 = New System.Windows.Forms.Button
        Me.BackGroundImageButton01 = New System.Windows.Forms.Button
        Me.BackGroundColorBlackButton = New System.Windows.Forms.Button
        Me.BackGroundColorFuchsiaButton = New System.Windows.Forms.Button
        Me.BackGroundColorLimeButton = New System.Windows.Forms.Button
        Me.BackGroundColorWhiteButton = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TabControl1.SuspendLayout()
        Me.TabPagePlayer.SuspendLayout()
        Me.PlayerLegGroupBox.SuspendLayout()
        Me.PlayerBodyGroupBox.SuspendLayout()
        Me.PlayerTwoHandGroupBox.SuspendLayout()
        Me.PlayerHairGroupBox.SuspendLayout()
        Me.PlayerGenderGroupBox.SuspendLayout()
        Me.PlayerSaveGroupBox.SuspendLayout()
        Me.PlayerSavePanel.SuspendLayout()
        Me.PlayerCornerGroupBox.SuspendLayout()
        Me.PlayerPoseGroupBox.SuspendLayout()
        Me.TabPageMonster.SuspendLayout()
        Me.MonsterSaveGroupBox.SuspendLayout()
        Me.MonsterSavePanel.SuspendLayout()
        Me.MonsterCornerGroupBox.SuspendLayout()
        Me.MonsterPoseGroupBox.SuspendLayout()
        Me.MonsterNameGroupBox.SuspendLayout()
        Me.TabPageNpc.SuspendLayout()
        Me.NpcSaveGroupBox.SuspendLayout()
        Me.NpcSavePanel.SuspendLayout()
        Me.NpcCornerGroupBox.SuspendLayout()
        Me.NpcPoseGroupBox.SuspendLayout()
        Me.NpcNameGroupBox.SuspendLayout()
        Me.TabPageEquipment.SuspendLayout()
        Me.EquipmentSaveGroupBox.SuspendLayout()
        Me.EquipmentSavePanel.SuspendLayout()
        Me.EquipmentNameGroupBox.SuspendLayout()
        Me.EquipmentNameArmorColorPanel.SuspendLayout()
        Me.EquipmentNameShoesColorPanel.SuspendLayout()
        Me.TabPageItem.SuspendLayout()
        Me.ItemSaveGroupBox.SuspendLayout()
        Me.ItemSavePanel.SuspendLayout()
        Me.ItemNameGroupBox.SuspendLayout()
        Me.TabPageGuildMark.SuspendLayout()
        Me.GuildMarkSaveGroupBox.SuspendLayout()
        Me.GuildMarkSavePanel.SuspendLayout()
        Me.GuildMarkNameGroupBox.SuspendLayout()
        Me.TabPageMap.SuspendLayout()
        Me.MapNameGroupBox.SuspendLayout()
        Me.MapSaveGroupBox.SuspendLayout()
        Me.MapSavePanel.SuspendLayout()
        Me.TabPageObject.SuspendLayout()
        Me.ObjectFrameGroupBox.SuspendLayout()
        Me.ObjectSaveGroupBox.SuspendLayout()
        Me.ObjectSavePanel.SuspendLayout()
        Me.ObjectNameGroupBox.SuspendLayout()
        Me.TabPageMagic.SuspendLayout()
        Me.MagicSaveGroupBox.SuspendLayout()
        Me.MagicSavePanel.SuspendLayout()
        Me.MagicFrameGroupBox.SuspendLayout()
        Me.MagicCornerGroupBox.SuspendLayout()
        Me.MagicPatternGroupBox.SuspendLayout()
        Me.MagicNameGroupBox.SuspendLayout()
        Me.TabPageSong.SuspendLayout()
        Me.SongSaveGroupBox.SuspendLayout()
        Me.SongSavePanel.SuspendLayout()
        Me.SongFrameGroupBox.SuspendLayout()
        Me.SongPatternGroupBox.SuspendLayout()
        Me.SongNameGroupBox.SuspendLayout()
        Me.TabPageTrap.SuspendLayout()
        Me.TrapSaveGroupBox.SuspendLayout()
        Me.TrapSavePanel.SuspendLayout()
        Me.TrapFrameGroupBox.SuspendLayout()
        Me.TrapNameGroupBox.SuspendLayout()
        Me.TabPageSkill.SuspendLayout()
        Me.SkillSaveGroupBox.SuspendLayout()
        Me.SkillSavePanel.SuspendLayout()
        Me.SkillNameGroupBox.SuspendLayout()
        Me.TabPageOther.SuspendLayout()
        Me.OtherSaveGroupBox.SuspendLayout()
        Me.OtherSavePanel.SuspendLayout()
        Me.OtherFrameGroupBox.SuspendLayout()
        Me.OtherNameGroupBox.SuspendLayout()
        Me.BackColorGroupBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPagePlayer)
        Me.TabControl1.Controls.Add(Me.TabPageMonster)
        Me.TabControl1.Controls.Add(Me.TabPageNpc)
        Me.TabControl1.Controls.Add(Me.TabPageEquipment)
        Me.TabControl1.Controls.Add(Me.TabPageItem)
        Me.TabControl1.Controls.Add(Me.TabPageGuildMark)
        Me.TabControl1.Controls.Add(Me.TabPageMap)
        Me.TabControl1.Controls.Add(Me.TabPageObject)
        Me.TabControl1.Controls.Add(Me.TabPageMagic)
        Me.TabControl1.Controls.Add(Me.TabPageSong)
        Me.TabControl1.Controls.Add(Me.TabPageTrap)
        Me.TabControl1.Controls.Add(Me.TabPageSkill)
        Me.TabControl1.Controls.Add(Me.TabPageOther)
        Me.TabControl1.ItemSize = New System.Drawing.Size(80, 20)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(653, 447)
        Me.TabControl1.TabIndex = 0
        '
        'TabPagePlayer
        '
        Me.TabPagePlayer.Controls.Add(Me.PlayerLegGroupBox)
        Me.TabPagePlayer.Controls.Add(Me.PlayerBodyGroupBox)
        Me.TabPagePlayer.Controls.Add(Me.PlayerTwoHandGroupBox)
        Me.TabPagePlayer.Controls.Add(Me.PlayerHairGroupBox)
        Me.TabPagePlayer.Controls.Add(Me.PlayerGenderGroupBox)
        Me.TabPagePlayer.Controls.Add(Me.PlayerSaveGroupBox)
        Me.TabPagePlayer.Controls.Add(Me.PlayerCornerGroupBox)
        Me.TabPagePlayer.Controls.Add(Me.PlayerPoseGroupBox)
        Me.TabPagePlayer.Location = New System.Drawing.Point(4, 24)
        Me.TabPagePlayer.Name = "TabPagePlayer"
        Me.TabPagePlayer.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePlayer.Size = New System.Drawing.Size(645, 419)
        Me.TabPagePlayer.TabIndex = 0
        Me.TabPagePlayer.Text = "プレイヤー"
        Me.TabPagePlayer.UseVisualStyleBackColor = True
        '
        'PlayerLegGroupBox
        '
        Me.PlayerLegGroupBox.Controls.Add(Me.PlayerLegTypeLabel)
        Me.PlayerLegGroupBox.Controls.Add(Me.PlayerLegColorLabel)
        Me.PlayerLegGroupBox.Controls.Add(Me.PlayerLegTypeComboBox)
        Me.PlayerLegGroupBox.Controls.Add(Me.PlayerLegColorComboBox)
        Me.PlayerLegGroupBox.Location = New System.Drawing.Point(3, 345)
        Me.PlayerLegGroupBox.Name = "PlayerLegGroupBox"
        Me.PlayerLegGroupBox.Size = New System.Drawing.Size(186, 68)
        Me.PlayerLegGroupBox.TabIndex = 4
        Me.PlayerLegGroupBox.TabStop = False
        Me.PlayerLegGroupBox.Text = "足"
        '
        'PlayerLegTypeLabel
        '
        Me.PlayerLegTypeLabel.AutoSize = True
        Me.PlayerLegTypeLabel.Location = New System.Drawing.Point(6, 17)
        Me.PlayerLegTypeLabel.Name = "PlayerLegTypeLabel"
        Me.PlayerLegTypeLabel.Size = New System.Drawing.Size(29, 12)
        Me.PlayerLegTypeLabel.TabIndex = 0
        Me.PlayerLegTypeLabel.Text = "種類"
        '
        'PlayerLegColorLabel
        '
        Me.PlayerLegColorLabel.AutoSize = True
        Me.PlayerLegColorLabel.Location = New System.Drawing.Point(6, 43)
        Me.PlayerLegColorLabel.Name = "PlayerLegColorLabel"
        Me.PlayerLegColorLabel.Size = New System.Drawing.Size(17, 12)
        Me.PlayerLegColorLabel.TabIndex = 2
        Me.PlayerLegColorLabel.Text = "色"
        '
        'PlayerLegTypeComboBox
        '
        Me.PlayerLegTypeComboBox.FormattingEnabled = True
        Me.PlayerLegTypeComboBox.Items.AddRange(New Object() {"裸足", "ビギナーシューズ", "レザーブーツ", "ロングブーツ", "チェインブーツ", "グリーブシューズ", "スチールブーツ", "パワーブーツ", "ウィングブーツ", "チェインシューズ", "チタンシューズ", "プレートシューズ", "ライトシューズ", "ミスリルシューズ", "ヘビーシューズ", "タルロスシューズ", "レイダンシューズ", "サッカー靴（青）", "サッカー靴（赤）", "サッカー靴（緑）", "草履", "疾風草履", "バロンシューズ"})
        Me.PlayerLegTypeComboBox.Location = New System.Drawing.Point(51, 13)
        Me.PlayerLegTypeComboBox.Name = "PlayerLegTypeComboBox"
        Me.PlayerLegTypeComboBox.Size = New System.Drawing.Size(129, 20)
        Me.PlayerLegTypeComboBox.TabIndex = 1
        '
        'PlayerLegColorComboBox
        '
        Me.PlayerLegColorComboBox.FormattingEnabled = True
        Me.PlayerLegColorComboBox.Items.AddRange(New Object() {"ゴールド", "シルバー", "ブロンズ", "レッド", "ブルー", "ブラウン", "アイアン"})
        Me.PlayerLegColorComboBox.Location = New System.Drawing.Point(51, 39)
        Me.PlayerLegColorComboBox.Name = "PlayerLegColorComboBox"
        Me.PlayerLegColorComboBox.Size = New System.Drawing.Size(129, 20)
        Me.PlayerLegColorComboBox.TabIndex = 3
        '
        'PlayerBodyGroupBox
        '
        Me.PlayerBodyGroupBox.Controls.Add(Me.PlayerBodyTypeLabel)
        Me.PlayerBodyGroupBox.Controls.Add(Me.PlayerBodyColorLabel)
        Me.PlayerBodyGroupBox.Controls.Add(Me.PlayerBodyTypeComboBox)
        Me.PlayerBodyGroupBox.Controls.Add(Me.PlayerBodyColorComboBox)
        Me.PlayerBodyGroupBox.Location = New System.Drawing.Point(3, 271)
        Me.PlayerBodyGroupBox.Name = "PlayerBodyGroupBox"
        Me.PlayerBodyGroupBox.Size = New System.Drawing.Size(186, 68)
        Me.PlayerBodyGroupBox.TabIndex = 3
        Me.PlayerBodyGroupBox.TabStop = False
        Me.PlayerBodyGroupBox.Text = "体"
        '
        'PlayerBodyTypeLabel
        '
        Me.PlayerBodyTypeLabel.AutoSize = True
        Me.PlayerBodyTypeLabel.Location = New System.Drawing.Point(6, 17)
        Me.PlayerBodyTypeLabel.Name = "PlayerBodyTypeLabel"
        Me.PlayerBodyTypeLabel.Size = New System.Drawing.Size(29, 12)
        Me.PlayerBodyTypeLabel.TabIndex = 0
        Me.PlayerBodyTypeLabel.Text = "種類"
        '
        'PlayerBodyColorLabel
        '
        Me.PlayerBodyColorLabel.AutoSize = True
        Me.PlayerBodyColorLabel.Location = New System.Drawing.Point(6, 43)
        Me.PlayerBodyColorLabel.Name = "PlayerBodyColorLabel"
        Me.PlayerBodyColorLabel.Size = New System.Drawing.Size(17, 12)
        Me.PlayerBodyColorLabel.TabIndex = 2
        Me.PlayerBodyColorLabel.Text = "色"
        '
        'PlayerBodyTypeComboBox
        '
        Me.PlayerBodyTypeComboBox.FormattingEnabled = True
        Me.PlayerBodyTypeComboBox.Items.AddRange(New Object() {"下着", "ノーマルアーマー", "レザーアーマー", "リベットアーマー", "スケイルアーマー", "チェインアーマー", "チタンアーマー", "プレートアーマー", "テブートアーマー", "ブリガンディ", "ミスリルアーマー", "ヘビーアーマー", "タルロスアーマー", "レイダンアーマー", "ローブ", "ヒップホップ", "マント", "ケープ", "タキシード", "ドレス", "レオタード", "道着", "パンク", "ミニスカート", "チョガ", "ストライプ", "チーパオ", "ホイ", "テクノ", "キルト", "ロイヤルガード", "ウィボス", "エシーロ", "リフラン", "アイウェス", "マシーヴ", "羽織袴", "振袖", "ユニフォーム（青）", "ユニフォーム（赤）", "ユニフォーム（緑）", "パヂチョゴリ", "チマチョゴリ", "ハウスメイドクロウズ", "プティ・ソンム", "アルショコラ", "サンタクロウズ", "ウェディングスーツ", "ウェディングドレス", "法衣", "モールヒップホップ", "モールケープ", "モールパンク", "モールミニスカート", "モールチョガ", "モールホイ", "モールテクノ", "モールキルト", "モールウィボス", "モールエシーロ", "モールリフラン", "モールアイウェス", "モールマシーヴ", "バロンアーマー", "バロンプレート", "モールバロンプレート", "ライトプリンス", "ライトプリンセス", "モールライトプリンス", "モールライトプリンセス", "ドラゴンメイル", "源氏の鎧", "カイザークロス", "モールドラゴンメイル", "モール源氏の鎧", "モールカイザークロス"})
        Me.PlayerBodyTypeComboBox.Location = New System.Drawing.Point(51, 13)
        Me.PlayerBodyTypeComboBox.Name = "PlayerBodyTypeComboBox"
        Me.PlayerBodyTypeComboBox.Size = New System.Drawing.Size(129, 20)
        Me.PlayerBodyTypeComboBox.TabIndex = 1
        '
        'PlayerBodyColorComboBox
        '
        Me.PlayerBodyColorComboBox.FormattingEnabled = True
        Me.PlayerBodyColorComboBox.Items.AddRange(New Object() {"ハニー", "ピュア", "ブリーチ", "クリーム", "ロイヤル"})
        Me.PlayerBodyColorComboBox.Location = New System.Drawing.Point(51, 39)
        Me.PlayerBodyColorComboBox.Name = "PlayerBodyColorComboBox"
        Me.PlayerBodyColorComboBox.Size = New System.Drawing.Size(129, 20)
        Me.PlayerBodyColorComboBox.TabIndex = 3
        '
        'PlayerTwoHandGroupBox
        '
        Me.PlayerTwoHandGroupBox.Controls.Add(Me.PlayerTwoHandWeaponLabel)
        Me.PlayerTwoHandGroupBox.Controls.Add(Me.PlayerTwoHandShieldLabel)
        Me.PlayerTwoHandGroupBox.Controls.Add(Me.PlayerTwoHandAttributeLabel)
        Me.PlayerTwoHandGroupBox.Controls.Add(Me.PlayerTwoHandWeaponComboBox)
        Me.PlayerTwoHandGroupBox.Controls.Add(Me.PlayerTwoHandShieldComboBox)
        Me.PlayerTwoHandGroupBox.Controls.Add(Me.PlayerTwoHandAttributeComboBox)
        Me.PlayerTwoHandGroupBox.Location = New System.Drawing.Point(3, 171)
        Me.PlayerTwoHandGroupBox.Name = "PlayerTwoHandGroupBox"
        Me.PlayerTwoHandGroupBox.Size = New System.Drawing.Size(186, 94)
        Me.PlayerTwoHandGroupBox.TabIndex = 2
        Me.PlayerTwoHandGroupBox.TabStop = False
        Me.PlayerTwoHandGroupBox.Text = "両手"
        '
        'PlayerTwoHandWeaponLabel
        '
        Me.PlayerTwoHandWeaponLabel.AutoSize = True
        Me.PlayerTwoHandWeaponLabel.Location = New System.Drawing.Point(6, 17)
        Me.PlayerTwoHandWeaponLabel.Name = "PlayerTwoHandWeaponLabel"
        Me.PlayerTwoHandWeaponLabel.Size = New System.Drawing.Size(29, 12)
        Me.PlayerTwoHandWeaponLabel.TabIndex = 0
        Me.PlayerTwoHandWeaponLabel.Text = "武器"
        '
        'PlayerTwoHandShieldLabel
        '
        Me.PlayerTwoHandShieldLabel.AutoSize = True
        Me.PlayerTwoHandShieldLabel.Location = New System.Drawing.Point(6, 69)
        Me.PlayerTwoHandShieldLabel.Name = "PlayerTwoHandShieldLabel"
        Me.PlayerTwoHandShieldLabel.Size = New System.Drawing.Size(17, 12)
        Me.PlayerTwoHandShieldLabel.TabIndex = 4
        Me.PlayerTwoHandShieldLabel.Text = "盾"
        '
        'PlayerTwoHandAttributeLabel
        '
        Me.PlayerTwoHandAttributeLabel.AutoSize = True
        Me.PlayerTwoHandAttributeLabel.Location = New System.Drawing.Point(6, 43)
        Me.PlayerTwoHandAttributeLabel.Name = "PlayerTwoHandAttributeLabel"
        Me.PlayerTwoHandAttributeLabel.Size = New System.Drawing.Size(29, 12)
        Me.PlayerTwoHandAttributeLabel.TabIndex = 2
        Me.PlayerTwoHandAttributeLabel.Text = "属性"
        '
        'PlayerTwoHandWeaponComboBox
        '
        Me.PlayerTwoHandWeaponComboBox.FormattingEnabled = True
        Me.PlayerTwoHandWeaponComboBox.Items.AddRange(New Object() {"なし", "ダガー", "ショートソード", "レイピア", "プレートソード", "ファルシオン", "ロングソード", "ブロードソード", "バスタードソード", "ナーガブレード", "テラブレード", "ビスター", "古代ビスター", "ティナブレード", "スタッフ", "クラブ", "メイス", "ロングメイス", "ウォーハンマ", "フレイル", "モール", "ヘビーモール", "オークハンマー", "スパイクフレイル", "バトルハンマー", "古代バトルハンマー", "ギィーガーメイス", "ハンドアクス", "スモールアクス", "バトルアクス", "クレセントアクス", "ラージアクス", "グレートアクス", "バーサーカーアクス", "ウォーアクス", "ジェニックス", "古代ジェニックス", "ディラーアクス", "シャムシェール", "クレイモア", "ツーハンドソード", "タイタンソード", "サージソード", "エクスソード", "古代エクスソード", "サーメディソード", "スピア", "トライデント", "ランス", "パイク", "ハルベルド", "サラマンダーパイク", "バーブスピア", "エックスハルバード", "古代エクスハルバード", "アビゴルランス", "グラブ", "フィスト", "ガントレット", "パタ", "ゴーレムフィスト", "ソーンズフィスト", "スクリューパタ", "古代スクリューパタ", "ゲイモスフィスト", "フレイムタン", "アイスブランド", "イフリート", "マーメイド", "ドラゴンブレス", "シルフィードリング", "魔法の杖", "クライズロッド", "魂の杖（炎）", "魂の杖（氷）", "クリスタルスタッフ", "古代クリスタルロッド", "ティンクルスター", "大司祭の杖", "フェンリルの杖", "フェニクスの杖", "のぼり", "ブーケ", "シルフィードソード", "シルフィードブレード", "シルフィードランス", "シルフィードメイス", "シルフィードアックス", "シルフィードフィスト", "シルフィードスタッフ", "ギィーガチェイン", "ティナカトラス", "ディーラーチョップ", "ファルスピアー", "ゲイモスクロー", "ンゴールファング", "クラウンロッド", "ブレイジングダガー", "クロスガーディアン", "グレイブボム", "トールハンマー", "デスサイズ", "ムラマサ", "サクラソード", "スライムリング", "スネークリング", "ビーストリング", "ドラゴンリング", "ミュータントリング", "ミミックリング", "シビライズリング", "ストーンリング", "カースリング", "バグキャッチャー", "アニバーサリーテン", "大司教の杖", "ガーゴイルロッド", "スレイプニルロッド", "スラッシュダガー(炎)", "スラッシュダガー(氷)", "スラッシュダガー(聖)", "クロスシューター(炎)", "クロスシューター(氷)", "クロスシューター(聖)", "グレイブボム(炎)", "グレイブボム(氷)", "グレイブボム(聖)", "トールハンマー(炎)", "トールハンマー(氷)", "トールハンマー(聖)", "デスサイズ(炎)", "デスサイズ(氷)", "デスサイズ(聖)", "ムラマサ(炎)", "ムラマサ(氷)", "ムラマサ(聖)"})
        Me.PlayerTwoHandWeaponComboBox.Location = New System.Drawing.Point(51, 13)
        Me.PlayerTwoHandWeaponComboBox.Name = "PlayerTwoHandWeaponComboBox"
        Me.PlayerTwoHandWeaponComboBox.Size = New System.Drawing.Size(129, 20)
        Me.PlayerTwoHandWeaponComboBox.TabIndex = 1
        '
        'PlayerTwoHandShieldComboBox
        '
        Me.PlayerTwoHandShieldComboBox.FormattingEnabled = True
        Me.PlayerTwoHandShieldComboBox.Items.AddRange(New Object() {"なし", "ウッドシールド", "ラウンドシールド", "カイトシールド", "タワーシールド", "リーフシールド", "ゴシックシールド", "アイアンシールド", "ホワイトシールド", "レッドシールド", "ドラゴンテイル", "アイアンシールド改", "ホワイトシールド改", "タイタンシールド", "レッドシールド改", "ドラゴンテイル改", "回避の盾", "ドリームガーダー", "サクラシールド"})
        Me.PlayerTwoHandShieldComboBox.Location = New System.Drawing.Point(51, 65)
        Me.PlayerTwoHandShieldComboBox.Name = "PlayerTwoHandShieldComboBox"
        Me.PlayerTwoHandShieldComboBox.Size = New System.Drawing.Size(129, 20)
        Me.PlayerTwoHandShieldComboBox.TabIndex = 5
        '
        'PlayerTwoHandAttributeComboBox
        '
        Me.PlayerTwoHandAttributeComboBox.FormattingEnabled = True
        Me.PlayerTwoHandAttributeComboBox.Items.AddRange(New Object() {"なし", "氷", "炎", "援護", "聖"})
        Me.PlayerTwoHandAttributeComboBox.Location = New System.Drawing.Point(51, 39)
        Me.PlayerTwoHandAttributeComboBox.Name = "PlayerTwoHandAttributeComboBox"
        Me.PlayerTwoHandAttributeComboBox.Size = New System.Drawing.Size(129, 20)
        Me.PlayerTwoHandAttributeComboBox.TabIndex = 3
        '
        'PlayerHairGroupBox
        '
        Me.PlayerHairGroupBox.Controls.Add(Me.PlayerHairStyleLabel)
        Me.PlayerHairGroupBox.Controls.Add(Me.PlayerHairColorLabel)
        Me.PlayerHairGroupBox.Controls.Add(Me.PlayerHairColorComboBox)
        Me.PlayerHairGroupBox.Controls.Add(Me.PlayerHairStyleRightArrowButton)
        Me.PlayerHairGroupBox.Controls.Add(Me.PlayerHairStyleLeftArrowButton)
        Me.PlayerHairGroupBox.Location = New System.Drawing.Point(3, 92)
        Me.PlayerHairGroupBox.Name = "PlayerHairGroupBox"
        Me.PlayerHairGroupBox.Size = New System.Drawing.Size(186, 73)
        Me.PlayerHairGroupBox.TabIndex = 1
        Me.PlayerHairGroupBox.TabStop = False
        Me.PlayerHairGroupBox.Text = "髪型"
        '
        'PlayerHairStyleLabel
        '
        Me.PlayerHairStyleLabel.AutoSize = True
        Me.PlayerHairStyleLabel.Location = New System.Drawing.Point(16, 21)
        Me.PlayerHairStyleLabel.Name = "PlayerHairStyleLabel"
        Me.PlayerHairStyleLabel.Size = New System.Drawing.Size(0, 12)
        Me.PlayerHairStyleLabel.TabIndex = 0
        '
        'PlayerHairColorLabel
        '
        Me.PlayerHairColorLabel.AutoSize = True
        Me.PlayerHairColorLabel.Location = New System.Drawing.Point(6, 49)
        Me.PlayerHairColorLabel.Name = "PlayerHairColorLabel"
        Me.PlayerHairColorLabel.Size = New System.Drawing.Size(17, 12)
        Me.PlayerHairColorLabel.TabIndex = 3
        Me.PlayerHairColorLabel.Text = "色"
        '
        'PlayerHairColorComboBox
        '
        Me.PlayerHairColorComboBox.FormattingEnabled = True
        Me.PlayerHairColorComboBox.Items.AddRange(New Object() {"レモン", "ホワイト", "チェリー", "ブラック", "ブルー", "ココア", "グリーン", "ワイン", "バイオレット"})
        Me.PlayerHairColorComboBox.Location = New System.Drawing.Point(51, 45)
        Me.PlayerHairColorComboBox.Name = "PlayerHairColorComboBox"
        Me.PlayerHairColorComboBox.Size = New System.Drawing.Size(129, 20)
        Me.PlayerHairColorComboBox.TabIndex = 4
        '
        'PlayerHairStyleRightArrowButton
        '
        Me.PlayerHairStyleRightArrowButton.Location = New System.Drawing.Point(77, 14)
        Me.PlayerHairStyleRightArrowButton.Name = "PlayerHairStyleRightArrowButton"
        Me.PlayerHairStyleRightArrowButton.Size = New System.Drawing.Size(26, 29)
        Me.PlayerHairStyleRightArrowButton.TabIndex = 2
        Me.PlayerHairStyleRightArrowButton.Text = "→"
        Me.PlayerHairStyleRightArrowButton.UseVisualStyleBackColor = True
        '
        'PlayerHairStyleLeftArrowButton
        '
        Me.PlayerHairStyleLeftArrowButton.Location = New System.Drawing.Point(51, 14)
        Me.PlayerHairStyleLeftArrowButton.Name = "PlayerHairStyleLeftArrowButton"
        Me.PlayerHairStyleLeftArrowButton.Size = New System.Drawing.Size(26, 29)
        Me.PlayerHairStyleLeftArrowButton.TabIndex = 1
        Me.PlayerHairStyleLeftArrowButton.Text = "←"
        Me.PlayerHairStyleLeftArrowButton.UseVisualStyleBackColor = True
        '
        'PlayerGenderGroupBox
        '
        Me.PlayerGenderGroupBox.Controls.Add(Me.PlayerGenderFemaleRadioButton)
        Me.PlayerGenderGroupBox.Controls.Add(Me.PlayerGenderMaleRadioButton)
        Me.PlayerGenderGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.PlayerGenderGroupBox.Name = "PlayerGenderGroupBox"
        Me.PlayerGenderGroupBox.Size = New System.Drawing.Size(186, 83)
        Me.PlayerGenderGroupBox.TabIndex = 0
        Me.PlayerGenderGroupBox.TabStop = False
        Me.PlayerGenderGroupBox.Text = "性別"
        '
        'PlayerGenderFemaleRadioButton
        '
        Me.PlayerGenderFemaleRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerGenderFemaleRadioButton.Location = New System.Drawing.Point(93, 28)
        Me.PlayerGenderFemaleRadioButton.Name = "PlayerGenderFemaleRadioButton"
        Me.PlayerGenderFemaleRadioButton.Size = New System.Drawing.Size(71, 29)
        Me.PlayerGenderFemaleRadioButton.TabIndex = 1
        Me.PlayerGenderFemaleRadioButton.Text = "女"
        Me.PlayerGenderFemaleRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerGenderFemaleRadioButton.UseVisualStyleBackColor = True
        '
        'PlayerGenderMaleRadioButton
        '
        Me.PlayerGenderMaleRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerGenderMaleRadioButton.Location = New System.Drawing.Point(22, 28)
        Me.PlayerGenderMaleRadioButton.Name = "PlayerGenderMaleRadioButton"
        Me.PlayerGenderMaleRadioButton.Size = New System.Drawing.Size(71, 29)
        Me.PlayerGenderMaleRadioButton.TabIndex = 0
        Me.PlayerGenderMaleRadioButton.Text = "男"
        Me.PlayerGenderMaleRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerGenderMaleRadioButton.UseVisualStyleBackColor = True
        '
        'PlayerSaveGroupBox
        '
        Me.PlayerSaveGroupBox.Controls.Add(Me.PlayerSavePanel)
        Me.PlayerSaveGroupBox.Controls.Add(Me.PlayerSaveButton)
        Me.PlayerSaveGroupBox.Controls.Add(Me.PlayerSaveTextBox)
        Me.PlayerSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.PlayerSaveGroupBox.Name = "PlayerSaveGroupBox"
        Me.PlayerSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.PlayerSaveGroupBox.TabIndex = 7
        Me.PlayerSaveGroupBox.TabStop = False
        Me.PlayerSaveGroupBox.Text = "保存"
        '
        'PlayerSavePanel
        '
        Me.PlayerSavePanel.Controls.Add(Me.PlayerSaveBmpRadioButton)
        Me.PlayerSavePanel.Controls.Add(Me.PlayerSavePngRadioButton)
        Me.PlayerSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.PlayerSavePanel.Name = "PlayerSavePanel"
        Me.PlayerSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.PlayerSavePanel.TabIndex = 9
        '
        'PlayerSaveBmpRadioButton
        '
        Me.PlayerSaveBmpRadioButton.AutoSize = True
        Me.PlayerSaveBmpRadioButton.Checked = True
        Me.PlayerSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.PlayerSaveBmpRadioButton.Name = "PlayerSaveBmpRadioButton"
        Me.PlayerSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.PlayerSaveBmpRadioButton.TabIndex = 0
        Me.PlayerSaveBmpRadioButton.TabStop = True
        Me.PlayerSaveBmpRadioButton.Text = "BMP"
        Me.PlayerSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'PlayerSavePngRadioButton
        '
        Me.PlayerSavePngRadioButton.AutoSize = True
        Me.PlayerSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.PlayerSavePngRadioButton.Name = "PlayerSavePngRadioButton"
        Me.PlayerSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.PlayerSavePngRadioButton.TabIndex = 1
        Me.PlayerSavePngRadioButton.Text = "PNG"
        Me.PlayerSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'PlayerSaveButton
        '
        Me.PlayerSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.PlayerSaveButton.Name = "PlayerSaveButton"
        Me.PlayerSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.PlayerSaveButton.TabIndex = 2
        Me.PlayerSaveButton.Text = "撮影"
        Me.PlayerSaveButton.UseVisualStyleBackColor = True
        '
        'PlayerSaveTextBox
        '
        Me.PlayerSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.PlayerSaveTextBox.Name = "PlayerSaveTextBox"
        Me.PlayerSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.PlayerSaveTextBox.TabIndex = 0
        '
        'PlayerCornerGroupBox
        '
        Me.PlayerCornerGroupBox.Controls.Add(Me.PlayerCornerRightRadioButton)
        Me.PlayerCornerGroupBox.Controls.Add(Me.PlayerCornerBottomRadioButton)
        Me.PlayerCornerGroupBox.Controls.Add(Me.PlayerCornerTopRadioButton)
        Me.PlayerCornerGroupBox.Controls.Add(Me.PlayerCornerRadioButtonLeft)
        Me.PlayerCornerGroupBox.Location = New System.Drawing.Point(334, 5)
        Me.PlayerCornerGroupBox.Name = "PlayerCornerGroupBox"
        Me.PlayerCornerGroupBox.Size = New System.Drawing.Size(91, 83)
        InitializeMonsterNpcLayout()
        InitializeEquipmentItemLayout()
        InitializeGuildMarkMapObjectLayout()
        InitializeMagicSongTrapSkillOtherLayout()
        InitializeBackgroundStatusLayout()
    End Sub

End Class
