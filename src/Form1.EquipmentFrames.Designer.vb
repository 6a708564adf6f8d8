Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents EquipmentNameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents EquipmentNameArmorColorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EquipmentNameShoesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EquipmentNameArmorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EquipmentNameShieldComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EquipmentNameWeaponComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EquipmentNameArmorColorLabel As System.Windows.Forms.Label
    Friend WithEvents EquipmentNameShoesLabel As System.Windows.Forms.Label
    Friend WithEvents EquipmentNameArmorLabel As System.Windows.Forms.Label
    Friend WithEvents EquipmentNameShieldLabel As System.Windows.Forms.Label
    Friend WithEvents EquipmentNameWeaponLabel As System.Windows.Forms.Label
    Friend WithEvents EquipmentNameShoesColorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EquipmentNameShoesColorLabel As System.Windows.Forms.Label
    Friend WithEvents EquipmentNameArmorGenderFemaleRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EquipmentNameArmorGenderMaleRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EquipmentNameShoesGenderFemaleRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EquipmentNameShoesGenderMaleRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MagicCornerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MagicCornerRightRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MagicCornerBottomRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MagicCornerTopRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MagicCornerLeftRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MagicPatternGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MagicPatternRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents MagicPatternRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents MagicFrameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MagicFrameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MagicFrameRightArrowButton As System.Windows.Forms.Button
    Friend WithEvents MagicFrameLeftArrowButton As System.Windows.Forms.Button
    Friend WithEvents SongFrameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SongFrameRightArrowButton As System.Windows.Forms.Button
    Friend WithEvents SongFrameLeftArrowButton As System.Windows.Forms.Button
    Friend WithEvents SongFrameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TrapFrameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TrapFrameRightArrowButton As System.Windows.Forms.Button
    Friend WithEvents TrapFrameLeftArrowButton As System.Windows.Forms.Button
    Friend WithEvents TrapFrameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OtherFrameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OtherFrameRightArrowButton As System.Windows.Forms.Button
    Friend WithEvents OtherFrameLeftArrowButton As System.Windows.Forms.Button
    Friend WithEvents OtherFrameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NpcCornerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NpcCornerRightRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NpcCornerBottomRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NpcCornerTopRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NpcCornerLeftRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NpcPoseGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NpcPoseComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NpcPoseRadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents NpcPoseRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents NpcPoseRadioButton1 As System.Windows.Forms.RadioButton
    Private WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents BackGroundImageButton02 As System.Windows.Forms.Button

End Class
