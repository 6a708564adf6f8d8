Imports System.IO
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ' /****************************************************************************
    ' *                                                                           *
    ' *  FUNCTION : BackgroundWorker1_DoWork()                                    *
    ' *                                                                           *
    ' *  PURPOSE  : Save bitmap file in background                                *
    ' *                                                                           *
    ' *  INPUT    : ByVal sender As Object - event sender object                  *
    ' *             ByVal e As DoWorkEventArgs - event data of DoWorkEventArgs    *
    ' *                                                                           *
    ' *  OUTPUT   :                                                               *
    ' *                                                                           *
    ' ****************************************************************************/
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' This runs on a worker thread. It reads only the two fields set on the UI thread just
        ' before RunWorkerAsync, so the file name and tab are the ones chosen at the key press.
        e.Result = SaveBitmapFile(ThreadIFBitmapFile, ThreadIFTabControl)

    End Sub


    ' /****************************************************************************
    ' *                                                                           *
    ' *  FUNCTION : BackgroundWorker1_RunWorkerCompleted()                        *
    ' *                                                                           *
    ' *  PURPOSE  : Show saved file name                                          *
    ' *                                                                           *
    ' *  INPUT    : ByVal sender As Object - event sender object                  *
    ' *             ByVal e As RunWorkerCompletedEventArgs - event data           *
    ' *                                                                           *
    ' *  OUTPUT   :                                                               *
    ' *                                                                           *
    ' ****************************************************************************/
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' RunWorkerCompleted is raised on the thread that started the worker, here the UI thread,
        ' so the status label can be set directly. A save that threw or drew nothing is not
        ' reported as saved.
        If e.Error IsNot Nothing Then
            ToolStripStatusLabel1.Text = e.Error.Message
        ElseIf CBool(e.Result) Then
            ToolStripStatusLabel1.Text = "Save as :" & ThreadIFBitmapFile
        End If

    End Sub


    ' /****************************************************************************
    ' *                                                                           *
    ' *  FUNCTION : Form1_FormClosing()                                           *
    ' *                                                                           *
    ' *  PURPOSE  : Form closing event                                            *
    ' *                                                                           *
    ' *  INPUT    : ByVal sender As Object - event sender object                  *
    ' *             ByVal e As FormClosingEventArgs - event data                  *
    ' *                                                                           *
    ' *  OUTPUT   :                                                               *
    ' *                                                                           *
    ' ****************************************************************************/
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' BgImage may never have been created, so it is disposed only when set.
        If (BgImage IsNot Nothing) Then
            BgImage.Dispose()
        End If

    End Sub


    ' /****************************************************************************
    ' *                                                                           *
    ' *  FUNCTION : Form1_KeyDown()                                               *
    ' *                                                                           *
    ' *  PURPOSE  : Key Down event                                                *
    ' *                                                                           *
    ' *  INPUT    : ByVal sender As Object - event sender object                  *
    ' *             ByVal e As KeyEventArgs - event data of KeyEventArgs          *
    ' *                                                                           *
    ' *  OUTPUT   :                                                               *
    ' *                                                                           *
    ' ****************************************************************************/
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Dim SaveFileName As String
        Dim SaveFileExt As String
        Dim SaveFileNo As Integer
        Dim TabIF As Integer


        ' Only F11 triggers a save; all other keys are ignored here.
        If (e.KeyCode <> System.Windows.Forms.Keys.F11) Then
            Return
        End If

        SaveFileName = ""
        SaveFileExt = ""
        SaveFileExt = GetSaveFileExtension(TabControl1.SelectedIndex)

        ' make save file name
        For SaveFileNo = 0 To 9999999
            ' The number is zero-padded to seven digits, so 42 becomes "G0000042" plus the
            ' extension. The name has no folder, so it is resolved against the current working
            ' directory.
            SaveFileName = "G" & SaveFileNo.ToString("0000000") & SaveFileExt
            ' The first unused number is taken. If all 10,000,000 names exist, the loop ends with
            ' the last candidate, number 9999999.
            If (File.Exists(SaveFileName) = False) Then
                Exit For
            End If
        Next

        ' The same index already picked the extension, so the file type and the saved tab stay
        ' consistent.
        TabIF = TabControl1.SelectedIndex

        ' RunWorkerAsync throws InvalidOperationException on a busy worker, so a press during a
        ' running save starts nothing and leaves the running save's fields alone.
        If (BackgroundWorker1.IsBusy) Then
            Return
        End If

        ' update form controls information
        ThreadIFBitmapFile = SaveFileName
        ThreadIFTabControl = TabIF

        BackgroundWorker1.RunWorkerAsync()

    End Sub


    ' /****************************************************************************
    ' *                                                                           *
    ' *  FUNCTION : Form1_Load()                                                  *
    ' *                                                                           *
    ' *  PURPOSE  : Form load event                                               *
    ' *                                                                           *
    ' *  INPUT    : ByVal sender As System.Object - event sender object           *
    ' *             ByVal e As System.EventArgs - event data of EventArgs         *
    ' *                                                                           *
    ' *  OUTPUT   :                                                               *
    ' *                                                                           *
    ' ****************************************************************************/
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim InstallPathFile As String
        Dim ret As Boolean
        Dim ObjFileNameList() As String


        Me.Text = ApplicationName & " Ver" & ApplicationVersion

        ' This is a relative name, read from and written to the current working directory.
        InstallPathFile = "filepath.txt"

        ' InstallPath is cleared first because the drive search treats an empty string as "not
        ' found".
        InstallPath = ""
        ' On success this sets InstallPath as a side effect, and GetSpriteFileList below depends
        ' on it.
        ret = GetGodiusInstallPath(InstallPathFile)
        ' if get install path failed then shutdown the application it is much better
        If (ret = False) Then
            End
        End If

        ' get sprite file name list
        ObjFileNameList = GetSpriteFileList(InstallPath)
        ' set name list to object ListBox
        ObjectNameListBox.DataSource = ObjFileNameList

        ' set player tab initial settings
        PlayerHairStyleLabel.Text = "0"
        ' hair color
        PlayerHairColorComboBox.SelectedIndex = 0
        ' two hand weapon
        PlayerTwoHandWeaponComboBox.SelectedIndex = 0
        ' two hand weapon attribute
        PlayerTwoHandAttributeComboBox.SelectedIndex = 0
        ' two hand weapon sheild
        PlayerTwoHandShieldComboBox.SelectedIndex = 0
        ' body type
        PlayerBodyTypeComboBox.SelectedIndex = 0
        ' body color
        PlayerBodyColorComboBox.SelectedIndex = 0
        ' leg type
        PlayerLegTypeComboBox.SelectedIndex = 0
        ' leg color
        PlayerLegColorComboBox.SelectedIndex = 0
        ' body position
        PlayerPoseComboBox.SelectedIndex = 0

        PlayerPoseRadioButton1.Checked = True
        PlayerCornerRightRadioButton.Checked = True
        PlayerGenderMaleRadioButton.Checked = True

        ' This is set only after every control above has its initial value.
        FormLoadInitFlag(TAB_CONTROL_INDEX.PLAYER) = True

    End Sub


    ' /****************************************************************************
    ' *                                                                           *
    ' *  FUNCTION : GetGodiusInstallPath()                                        *
    ' *                                                                           *
    ' *  PURPOSE  : Get godius install path                                       *
    ' *                                                                           *
    ' *  INPUT    : path file name                                                *
    ' *                                                                           *
    ' *  OUTPUT   :  True  : get install path OK                                  *
    ' *              False : get install path failed                              *
    ' ****************************************************************************/
    Function GetGodiusInstallPath(ByVal InstallPathFile As String) As Boolean

        Dim sr As StreamReader
        Dim sw As StreamWriter
        Dim f As String
        Dim searchpath As String
        Dim allDrives() As DriveInfo
        Dim d As DriveInfo
        Dim ret As Boolean

        ret = False
        ' Without a path file, the fixed drives are searched, then the user is asked, and the
        ' result is written. With a path file, its first line is read and verified.
        If (File.Exists(InstallPathFile) = False) Then
            ' gets the logical drives on this computer.
            allDrives = DriveInfo.GetDrives()
            For Each d In allDrives

                ' indicates a fixed logic drive.
                If (d.DriveType = DriveType.Fixed) Then
                    ' d.Name already ends with a backslash, as in "C:\", so this builds
                    ' "C:\Program Files\GAMESPACE24\Godius\". InstallPath must keep its trailing
                    ' backslash because later code appends "Char\" directly.
                    searchpath = d.Name & "Program Files\GAMESPACE24\Godius\"
                    ' Dir returns the name of the first matching file, or an empty string when
                    ' none match. One *.spr.NCS file in Char is enough to accept the folder.
                    f = Dir(searchpath & "Char\*.spr.NCS")
                    If (f <> "") Then
                        ' get install path
                        InstallPath = searchpath
                        ' The first fixed drive in GetDrives order wins. On each drive the
                        ' GAMESPACE24 folder is tried before the plain Godius folder.
                        Exit For
                    End If
                    searchpath = d.Name & "Program Files\Godius\"
                    f = Dir(searchpath & "Char\*.spr.NCS")
                    If (f <> "") Then
                        ' get install path
                        InstallPath = searchpath
                        Exit For
                    End If
                End If
            Next

            ' failed to get install path and get path from user
            If (InstallPath = "") Then
                ' When this returns False, no path file is written, so the next start repeats the
                ' drive search.
                ret = SetGodiusInstallPath(InstallPathFile)
                If (ret = False) Then
                    GetGodiusInstallPath = False
                    Exit Function
                End If
            End If

            ' Code page 932 is Shift-JIS. Reading back with the same code page lets non-ASCII
            ' folder names survive the round trip. Passing False overwrites any earlier content.
            sw = New StreamWriter(InstallPathFile, False, Encoding.GetEncoding(932))
            sw.Write(InstallPath)
            sw.Close()
            GetGodiusInstallPath = True
            Exit Function

        End If

        sr = New StreamReader(InstallPathFile, Encoding.GetEncoding(932))
        ' ReadLine reads only the first line, which holds the whole path since it is written
        ' without a line break. An empty file gives Nothing, which VB concatenation treats as an
        ' empty string, so the check below then looks for Char relative to the current directory.
        InstallPath = sr.ReadLine()
        sr.Close()

        ' The stored path is checked again on every start. If the install has moved, the user is
        ' asked again and the file is rewritten.
        f = Dir(InstallPath & "Char\*.spr.NCS")
        ' failed to get install path and get path from user
        If (f = "") Then
            ' set install path by user
            ret = SetGodiusInstallPath(InstallPathFile)
            If ret = False Then
                GetGodiusInstallPath = False
                Exit Function
            End If

            ' The file is rewritten only when the user supplied a new path.
            sw = New StreamWriter(InstallPathFile, False, Encoding.GetEncoding(932))
            sw.Write(InstallPath)
            sw.Close()
        End If

        GetGodiusInstallPath = True

    End Function

End Class
