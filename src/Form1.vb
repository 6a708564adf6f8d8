' Declares the controls and private fields of a Windows Forms window. Grouped combo boxes with
' matching labels list names by category: items, magic, songs, traps, skills, monster souls and
' miscellaneous things. Bmp and Png radio buttons choose a save format per category, and two arrow
' buttons beside a text box step through object frames. The Friend WithEvents fields let handler
' methods bind to these controls through Handles clauses. The private fields carry the current
' selection, image numbering, paths, background image and save state between those handlers. The
' DesignerGenerated attribute marks the class as maintained by the Windows Forms designer, so
' control fields are best changed through the designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NpcNameClerkLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Each GroupBox gathers one category's combo boxes and their labels. Combo boxes and labels
    ''' are paired by the shared middle of the field name, for example ItemNameDyeComboBox with
    ''' ItemNameDyeLabel.
    ''' </summary>
    Friend WithEvents ItemNameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ItemNameKoreaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameMallComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameMaterialComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameEventComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameSoulComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameJewelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameGeneralComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameMedicineAlchemyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameDyeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameMedicineComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemNameKoreaLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameMallLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameMaterialLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameEventLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameSoulLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameJewelLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameGeneralLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameMedicineAlchemyLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameDyeLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameMedicineLabel As System.Windows.Forms.Label
    Friend WithEvents MagicNameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MagicNameHolyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MagicNameSupportComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MagicNameIceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MagicNameFireComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MagicNameHolyLabel As System.Windows.Forms.Label
    Friend WithEvents MagicNameSupportLabel As System.Windows.Forms.Label
    Friend WithEvents MagicNameIceLabel As System.Windows.Forms.Label
    Friend WithEvents MagicNameFireLabel As System.Windows.Forms.Label
    Friend WithEvents SongNameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SongNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SongNameLabel As System.Windows.Forms.Label
    Friend WithEvents TrapNameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TrapNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TrapNameLabel As System.Windows.Forms.Label
    Friend WithEvents SkillNameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SkillNameSongComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SkillNameHolyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SkillNameSongLabel As System.Windows.Forms.Label
    Friend WithEvents SkillNameHolyLabel As System.Windows.Forms.Label
    Friend WithEvents SkillNameSupportComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SkillNameSupportLabel As System.Windows.Forms.Label
    Friend WithEvents SkillNameIceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SkillNameIceLabel As System.Windows.Forms.Label
    Friend WithEvents SkillNameFireComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SkillNameFireLabel As System.Windows.Forms.Label
    Friend WithEvents SkillNameJobComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SkillNameJobLabel As System.Windows.Forms.Label
    Friend WithEvents OtherNameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OtherNameEtcetraComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OtherNameEtcetraLabel As System.Windows.Forms.Label
    Friend WithEvents OtherNameDropItemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OtherNameDropItemLabel As System.Windows.Forms.Label
    Friend WithEvents OtherNameMouseCursorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OtherNameMouseCursorLabel As System.Windows.Forms.Label
    Friend WithEvents OtherNameEffectComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OtherNameEffectLabel As System.Windows.Forms.Label
    Friend WithEvents SongPatternGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These two radio buttons make the song pattern choice. When both sit in SongPatternGroupBox,
    ''' WinForms lets only one of them be checked at a time, so the checked one alone decides the
    ''' pattern.
    ''' </summary>
    Friend WithEvents SongPatternRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents SongPatternRadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The player Bmp and Png pair is declared without a panel field of its own, unlike every
    ''' category after it.
    ''' </summary>
    Friend WithEvents PlayerSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PlayerSavePngRadioButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' From here on, each category gets a Panel plus a Bmp and a Png radio button. Radio buttons
    ''' are exclusive only within their parent container. With each pair inside its own panel,
    ''' checking Png for monsters leaves the choice for items or maps untouched.
    ''' </summary>
    Friend WithEvents MonsterSavePanel As System.Windows.Forms.Panel
    Friend WithEvents MonsterSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MonsterSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NpcSavePanel As System.Windows.Forms.Panel
    Friend WithEvents NpcSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NpcSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EquipmentSavePanel As System.Windows.Forms.Panel
    Friend WithEvents EquipmentSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EquipmentSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ItemSavePanel As System.Windows.Forms.Panel
    Friend WithEvents ItemSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ItemSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GuildMarkSavePanel As System.Windows.Forms.Panel
    Friend WithEvents GuildMarkSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GuildMarkSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MapSavePanel As System.Windows.Forms.Panel
    Friend WithEvents MapSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MapSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ObjectSavePanel As System.Windows.Forms.Panel
    Friend WithEvents ObjectSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ObjectSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MagicSavePanel As System.Windows.Forms.Panel
    Friend WithEvents MagicSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MagicSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SongSavePanel As System.Windows.Forms.Panel
    Friend WithEvents SongSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SongSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TrapSavePanel As System.Windows.Forms.Panel
    Friend WithEvents TrapSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TrapSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SkillSavePanel As System.Windows.Forms.Panel
    Friend WithEvents SkillSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SkillSavePngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OtherSavePanel As System.Windows.Forms.Panel
    Friend WithEvents OtherSaveBmpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OtherSavePngRadioButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The left and right arrow buttons and the text box form a frame stepper for objects. The text
    ''' box is a plain TextBox, so any frame number shown there arrives as text and has to be parsed
    ''' before it can be used as an integer.
    ''' </summary>
    Friend WithEvents ObjectFrameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ObjectFrameRightArrowButton As System.Windows.Forms.Button
    Friend WithEvents ObjectFrameLeftArrowButton As System.Windows.Forms.Button
    Friend WithEvents ObjectFrameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MonsterNameSoulComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MonsterNameSoulLabel As System.Windows.Forms.Label

#Region "変数"
    'プログラム識別変数
    Private SpriteName As String '画像データのファイル名の一部

    ''' <summary>
    ''' Unassigned Integer fields default to zero, so this field and ImageIndexMax both start at 0.
    ''' Code comparing the two sees them equal until the maximum is assigned.
    ''' </summary>
    Private ImageIndex As Integer 'ビットマップのファイル番号
    Private ImageIndexMax As Integer 'ビットマップのファイル番号の最大値

    Private InstallPath As String 'インストールされてるパス
    ''' <summary>
    ''' Declared without bounds, this array is Nothing until an assignment or ReDim creates it.
    ''' Reading an element or its Length before then raises a NullReferenceException.
    ''' </summary>
    Private DirListFullPath() As String 'データファイルのあるパス

    ''' <summary>
    ''' A Bitmap holds unmanaged GDI+ memory. Whoever replaces this field owns disposing the old
    ''' image once nothing else refers to it.
    ''' </summary>
    Private BgImage As Bitmap '背景イメージ
    Private MonsterName As String 'モンスター名
    Private NpcName As String '住民名
    Private EquipmentName As String '装備名
    ''' <summary>
    ''' Kept apart from EquipmentName, so the falsely colored variant can be tracked without
    ''' overwriting the plain equipment name.
    ''' </summary>
    Private EquipmentColorName As String '偽着色された装備名
    Private ItemName As String 'アイテム名
    Private MapName As String 'マップ名
    Private MagicName As String '魔法名
    Private SongName As String '歌名
    Private TrapName As String '罠名
    Private SkillName As String 'スキル名
    Private OtherName As String 'いろんなもの
    ''' <summary>
    ''' Holds a name as a String rather than a control reference. Nothing here keeps a control
    ''' alive, and any match against it is a text match that renaming a control in the designer
    ''' would change.
    ''' </summary>
    Private SenderObjectName As String 'コントロール名取得

    '画像データを一時保持する

    '設定ファイル用
    Private BackgroundType As Integer

    'アルケミー用画像データを一時保持する

    'セーブ処理色々
    Private SaveFileTextBoxText As String

    ''' <summary>
    ''' Both ThreadIF fields are ordinary instance members with no locking or volatile marking. Any
    ''' hand-off of a file name or integer through them depends on the reading code running after
    ''' the write has finished.
    ''' </summary>
    Private ThreadIFBitmapFile As String
    Private ThreadIFTabControl As Integer

    ''' <summary>
    ''' Declared without a size, this field is Nothing until a byte array is assigned, and reading
    ''' it earlier raises a NullReferenceException. ReDim Preserve can grow it while keeping the
    ''' bytes already stored.
    ''' </summary>
    Private BgBitmapBuffer() As Byte

#End Region

End Class
