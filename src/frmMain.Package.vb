Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variables"
    ''' <summary>
    ''' Open_Archive writes a package's images here; their paths become the previews' Tags.
    ''' Path.Combine keeps the path free of "\", which Image.FromFile does not map under Mono.
    ''' </summary>
    Private openFolder As String = Path.Combine(Path.GetTempPath, "zensalix_open")
#End Region

#Region "Controls"
#End Region

#Region "Build Package"
    ''' <summary>
    ''' Create the Package, and add each temp file to the Archive then deletes the tmp files
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Create_Archive()
        ' Before this runs, tmpFolder must exist and saveFilePath must be set. Each temp file name
        ' below also becomes a part name in the package, so the names must stay distinct.
        ' A step that fails is noted at Build_Error and the build carries on, so the temp files
        ' are still removed and the form is given back.
        Dim buildFailed As Boolean = False
        On Error GoTo Build_Error
        '
        'Write files.txt file to disk, add to Archive
        '
        Write_File(files_txt, tmpFolder + "\files.txt")
        AddFileToZip(tmpFolder + "\files.txt")
        Write_File(txtWrite.Text, tmpFolder + "\signature.txt")
        AddFileToZip(tmpFolder + "\signature.txt")
        '
        'copy each preview to tmp and add to Archive
        System.IO.File.Copy(menubar_h.Tag, tmpFolder + "\menubar_h.png")
        ' The copy above takes its source path from the preview box's Tag. Each preview must be
        ' copied into tmpFolder before it can be added.
        AddFileToZip(tmpFolder + "\menubar_h.png")
        System.IO.File.Copy(toolbar_h.Tag, tmpFolder + "\toolbar_h.png")
        AddFileToZip(tmpFolder + "\toolbar_h.png")
        System.IO.File.Copy(switchbar_h.Tag, tmpFolder + "\switchbar_h.png")
        AddFileToZip(tmpFolder + "\switchbar_h.png")
        System.IO.File.Copy(statusbar_h.Tag, tmpFolder + "\statusbar_h.png")
        AddFileToZip(tmpFolder + "\statusbar_h.png")
        System.IO.File.Copy(menubar_v.Tag, tmpFolder + "\menubar_v.png")
        AddFileToZip(tmpFolder + "\menubar_v.png")
        System.IO.File.Copy(toolbar_v.Tag, tmpFolder + "\toolbar_v.png")
        AddFileToZip(tmpFolder + "\toolbar_v.png")
        System.IO.File.Copy(switchbar_v.Tag, tmpFolder + "\switchbar_v.png")
        AddFileToZip(tmpFolder + "\switchbar_v.png")
        System.IO.File.Copy(statusbar_v.Tag, tmpFolder + "\statusbar_v.png")
        AddFileToZip(tmpFolder + "\statusbar_v.png")
        ' Each .argb file holds the signed decimal text of Color.ToArgb; for example, opaque red
        ' is &HFFFF0000 and is written as "-65536".
        Write_File(txtCol1.Text, tmpFolder + "\toolbar.argb")
        AddFileToZip(tmpFolder + "\toolbar.argb")
        Write_File(txtColor1.Text, tmpFolder + "\LogTextBackground.argb")
        AddFileToZip(tmpFolder + "\LogTextBackground.argb")
        Write_File(txtColor2.Text, tmpFolder + "\SendTextBackground.argb")
        AddFileToZip(tmpFolder + "\SendTextBackground.argb")
        Write_File(txtColor3.Text, tmpFolder + "\OnlineListBackground.argb")
        AddFileToZip(tmpFolder + "\OnlineListBackground.argb")
        Write_File(txtColor4.Text, tmpFolder + "\LogTextForeground.argb")
        AddFileToZip(tmpFolder + "\LogTextForeground.argb")
        Write_File(txtColor5.Text, tmpFolder + "\SendTextForeground.argb")
        AddFileToZip(tmpFolder + "\SendTextForeground.argb")
        Write_File(txtColor6.Text, tmpFolder + "\OnlineListForeground.argb")
        AddFileToZip(tmpFolder + "\OnlineListForeground.argb")
        Write_File(txtColor7.Text, tmpFolder + "\BackgroundColor.argb")
        AddFileToZip(tmpFolder + "\BackgroundColor.argb")
        Write_File(txtCol5.Text, tmpFolder + "\ToolBarButtonBorder.argb")
        AddFileToZip(tmpFolder + "\ToolBarButtonBorder.argb")
        Write_File(txtCol6.Text, tmpFolder + "\ToolBarButtonFill.argb")
        AddFileToZip(tmpFolder + "\ToolBarButtonFill.argb")
        Write_File(txtCol7.Text, tmpFolder + "\ToolBarButtonFillSelected.argb")
        AddFileToZip(tmpFolder + "\ToolBarButtonFillSelected.argb")
        Write_File(txtCol8.Text, tmpFolder + "\ToolBarButtonFillPressed.argb")
        AddFileToZip(tmpFolder + "\ToolBarButtonFillPressed.argb")
        Write_File(txtCol9.Text, tmpFolder + "\ToolBarButtonFillSelectedChecked.argb")
        AddFileToZip(tmpFolder + "\ToolBarButtonFillSelectedChecked.argb")
        Write_File(txtColor8.Text, tmpFolder + "\FlashingBackground.argb")
        AddFileToZip(tmpFolder + "\FlashingBackground.argb")
        Write_File(txtColor9.Text, tmpFolder + "\FlashingForeground.argb")
        AddFileToZip(tmpFolder + "\FlashingForeground.argb")
        Write_File(txtCol10.Text, tmpFolder + "\MenuTextColor.argb")
        AddFileToZip(tmpFolder + "\MenuTextColor.argb")
        ' The Integer version is written as its decimal text, so 3 becomes "3".
        Write_File(LayoutVersion, tmpFolder + "\Layout.version")
        AddFileToZip(tmpFolder + "\Layout.version")

        ' Only the top-level files of tmpFolder are deleted. RmDir removes only an empty folder,
        ' so the folder has to be emptied first.
        For Each tmpFile As String In Directory.GetFiles(tmpFolder)
            File.Delete(tmpFile)
        Next
        RmDir(tmpFolder)
        If buildFailed Then
            MsgBox("Layout Package """ + saveFilePath + """ could not be Created!", MsgBoxStyle.Critical, "Failed!")
        Else
            MsgBox("Layout Package """ + saveFilePath + """ has been Created!", MsgBoxStyle.Information, "Completed!")
        End If
        ' Give input back to the form once the build is over, whether or not it failed.
        pnlSelectColor.Enabled = True
        pnlSelectCol.Enabled = True
        pnlSelectPic.Enabled = True
        pnlSignature.Enabled = True
        btnSavePack.Enabled = True
        btnBuild.Enabled = True
        btnReset.Enabled = True
        Return
Build_Error:
        buildFailed = True
        Resume Next
    End Sub

    ''' <summary>
    ''' Opens the Package at filePath and loads each part back into the form, the reverse of Create_Archive
    ''' </summary>
    ''' <param name="filePath">The full path to the package</param>
    ''' <remarks></remarks>
    Private Sub Open_Archive(ByVal filePath As String)
        On Error Resume Next
        ' The opened package stays the build path, so a Build writes it again in the same place.
        Reset_all()
        saveFilePath = filePath
        ' The images are kept outside tmpFolder, which a Build empties after copying from the Tags.
        ' MkDir raises an error if the folder already exists, and Resume Next carries on.
        MkDir(openFolder)
        Dim zPack As System.IO.Packaging.Package = System.IO.Packaging.Package.Open(filePath, FileMode.Open, FileAccess.Read)
        Load_Image(zPack, "/menubar_h.png", menubar_h)
        Load_Image(zPack, "/toolbar_h.png", toolbar_h)
        Load_Image(zPack, "/switchbar_h.png", switchbar_h)
        Load_Image(zPack, "/statusbar_h.png", statusbar_h)
        Load_Image(zPack, "/menubar_v.png", menubar_v)
        Load_Image(zPack, "/toolbar_v.png", toolbar_v)
        Load_Image(zPack, "/switchbar_v.png", switchbar_v)
        Load_Image(zPack, "/statusbar_v.png", statusbar_v)
        Load_Color(zPack, "/toolbar.argb", txtCol1, pnlCol1)
        Load_Color(zPack, "/LogTextBackground.argb", txtColor1, pnlColor1)
        Load_Color(zPack, "/SendTextBackground.argb", txtColor2, pnlColor2)
        Load_Color(zPack, "/OnlineListBackground.argb", txtColor3, pnlColor3)
        Load_Color(zPack, "/LogTextForeground.argb", txtColor4, pnlColor4)
        Load_Color(zPack, "/SendTextForeground.argb", txtColor5, pnlColor5)
        Load_Color(zPack, "/OnlineListForeground.argb", txtColor6, pnlColor6)
        Load_Color(zPack, "/BackgroundColor.argb", txtColor7, pnlColor7)
        Load_Color(zPack, "/ToolBarButtonBorder.argb", txtCol5, pnlCol5)
        Load_Color(zPack, "/ToolBarButtonFill.argb", txtCol6, pnlCol6)
        Load_Color(zPack, "/ToolBarButtonFillSelected.argb", txtCol7, pnlCol7)
        Load_Color(zPack, "/ToolBarButtonFillPressed.argb", txtCol8, pnlCol8)
        Load_Color(zPack, "/ToolBarButtonFillSelectedChecked.argb", txtCol9, pnlCol9)
        Load_Color(zPack, "/FlashingBackground.argb", txtColor8, pnlColor8)
        Load_Color(zPack, "/FlashingForeground.argb", txtColor9, pnlColor9)
        Load_Color(zPack, "/MenuTextColor.argb", txtCol10, pnlCol10)
        txtWrite.Text = Read_Part(zPack, "/signature.txt")
        Dim version As String = Read_Part(zPack, "/Layout.version")
        zPack.Close()

        ' A missing Layout.version reads as "" and counts as incorrect too.
        incorrect_layout_version = 0
        If version <> CStr(LayoutVersion) Then
            incorrect_layout_version = 1
            MsgBox("Layout Package version """ + version + """ is not this tool's version """ + CStr(LayoutVersion) + """!", MsgBoxStyle.Exclamation, "Incorrect Layout Version!")
        End If
        Build_Ready()
    End Sub

    ''' <summary>
    ''' Reads a part of the package as a string
    ''' </summary>
    ''' <param name="zPack">The open package</param>
    ''' <param name="uri">The part's uri, such as "/signature.txt"</param>
    ''' <returns>The part's text, or "" when the part cannot be read</returns>
    ''' <remarks></remarks>
    Private Function Read_Part(ByVal zPack As System.IO.Packaging.Package, ByVal uri As String) As String
        Read_Part = ""
        Try
            Dim SR As New StreamReader(zPack.GetPart(New System.Uri(uri, UriKind.Relative)).GetStream())
            Read_Part = SR.ReadToEnd()
            SR.Close()
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Writes an image part to openFolder and shows it in its preview, as the open-dialog handlers do
    ''' </summary>
    ''' <param name="zPack">The open package</param>
    ''' <param name="uri">The part's uri, such as "/menubar_h.png"</param>
    ''' <param name="preview">The preview box that shows the image</param>
    ''' <remarks></remarks>
    Private Sub Load_Image(ByVal zPack As System.IO.Packaging.Package, ByVal uri As String, ByVal preview As PictureBox)
        Try
            Dim imgPath As String = Path.Combine(openFolder, Path.GetFileName(uri))
            Dim partStream As Stream = zPack.GetPart(New System.Uri(uri, UriKind.Relative)).GetStream()
            Dim FS As New FileStream(imgPath, FileMode.Create)
            partStream.CopyTo(FS)
            FS.Close()
            preview.BackgroundImage = Image.FromFile(imgPath)
            ' The Tag is set last, so a part that cannot be read leaves the bar unchosen.
            preview.Tag = imgPath
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Puts a colour part's signed ARGB text into its text box and the colour into its panel
    ''' </summary>
    ''' <param name="zPack">The open package</param>
    ''' <param name="uri">The part's uri, such as "/toolbar.argb"</param>
    ''' <param name="txtBox">The text box that holds the ARGB value</param>
    ''' <param name="pnl">The panel that shows the colour</param>
    ''' <remarks></remarks>
    Private Sub Load_Color(ByVal zPack As System.IO.Packaging.Package, ByVal uri As String, ByVal txtBox As TextBox, ByVal pnl As Panel)
        On Error Resume Next
        txtBox.Text = Read_Part(zPack, uri)
        ' An empty or unreadable value raises an error here and leaves the panel unchosen.
        pnl.BackColor = Color.FromArgb(CInt(txtBox.Text))
    End Sub

    ''' <summary>
    ''' Writes a string to the path given
    ''' </summary>
    ''' <param name="strData">The String to be written to the file</param>
    ''' <param name="filePath">The full path to the file</param>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Private Function Write_File(ByVal strData As String, ByVal filePath As String, Optional ByRef ErrInfo As String = "") As Boolean
        ' Returns True only after the text has been written and the file closed.
        Write_File = False
        Try
            ' A new StreamWriter replaces any existing file at this path and writes UTF-8 text.
            Dim SW As New StreamWriter(filePath)
            SW.Write(strData)
            SW.Close()
            Write_File = True
        Catch ex As Exception
            ErrInfo = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Adds the File at FilePath and places it in the package
    ''' </summary>
    ''' <param name="filePath"></param>
    ''' <param name="uri"></param>
    ''' <remarks></remarks>
    Private Function AddFileToZip(ByVal filePath As String, Optional ByVal uri As String = "") As ArchiveFile
        On Error Resume Next
        Dim NewArchFile As New ArchiveFile(filePath)
        ' The package is opened and closed for every file. Each call commits its part on Close,
        ' and the next call reopens the same package. OpenOrCreate adds to an existing file at
        ' saveFilePath rather than replacing it.
        Dim zPack As System.IO.Packaging.Package = System.IO.Packaging.Package.Open(saveFilePath, FileMode.OpenOrCreate, FileAccess.ReadWrite)
        If uri <> "" Then
            ' An explicit uri keeps its folders but switches separators, so "skins\bar.png"
            ' becomes "skins/bar.png".
            uri = uri.Replace("\", "/")
        Else
            ' Without an explicit uri the part is named after the file alone, so "C:\tmp\my
            ' file.txt" becomes "/my_file.txt" and the folders in the path are dropped.
            uri = "/" + Path.GetFileName(filePath)
            uri = uri.Replace(" ", "_")
        End If
        Dim zUri As New System.Uri(uri, UriKind.Relative)
        ' Every part is tagged with the zip media type, whatever its content.
        Dim contentType As String = Net.Mime.MediaTypeNames.Application.Zip
        Dim ZPART As System.IO.Packaging.PackagePart = zPack.CreatePart(zUri, contentType, System.IO.Packaging.CompressionOption.Normal)
        ' The file is read from disk here, so it must already be written and closed before this
        ' function is called.
        Dim bites As Byte() = File.ReadAllBytes(filePath)
        ' Each added file overwrites the package's Modified property, so after a full build it
        ' holds the value from the last file added.
        ZPART.Package.PackageProperties.Modified = NewArchFile.Modified
        ZPART.GetStream().Write(bites, 0, bites.Length)
        NewArchFile.Uri = uri
        zPack.Close()
        ' A step that failed above is passed on to the caller once the package is closed.
        Dim addError As Exception = Err.GetException()
        On Error GoTo 0
        If addError IsNot Nothing Then Throw addError
        Return NewArchFile
    End Function
#End Region

#Region "Form"
    ''' <summary>
    ''' If another instance is already running, shows a message and closes this form.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Closing during Load ends this instance before the user can work with it.
        If AlreadyRunning() = True Then
            MsgBox("Another Instance of ZensaLix is already Running!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Already Running!")
            Me.Close() 'quit
        End If
    End Sub
    ''' <summary>
    ''' True means another instance of this app is running, false means not.
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Private Function AlreadyRunning() As Boolean
        ' Other instances are found by process name, so any process with the same executable name
        ' counts as a copy.
        Dim ThisProcess As Process =
        Process.GetCurrentProcess()
        Dim ProcessName As String =
        ThisProcess.ProcessName
        Dim RunningProcess As Process()
        Dim I As Integer
        RunningProcess =
        Process.GetProcessesByName(ProcessName)
        ' The list includes this process, so a length of 1 means no other copy is running.
        If RunningProcess.Length = 1 Then
            Return False
        Else
            For I = 0 To RunningProcess.Length - 1
                ' Only a copy that started strictly earlier counts, so the oldest instance keeps
                ' running and later ones close. This process compares equal to itself and is
                ' ignored.
                If DateTime.Compare(
                RunningProcess(I).StartTime,
                ThisProcess.StartTime) < 0 Then
                    Return True
                End If
            Next I
            Return False
        End If
    End Function
#End Region

#Region "Select Color"
    ''' <summary>
    ''' uses color_dlg common dialog to grab a color
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnColor1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor1.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor1.BackColor = color_dlg.Color
            ' ToArgb returns an Integer, so the text box receives its signed decimal value, the
            ' same text later written to the .argb file.
            txtColor1.Text = color_dlg.Color.ToArgb
        End If
        ' Build_Ready runs even when the dialog is cancelled, so the build state is rechecked
        ' after every click.
        Build_Ready()
    End Sub
    Private Sub btnColor2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor2.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor2.BackColor = color_dlg.Color
            txtColor2.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnColor3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor3.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor3.BackColor = color_dlg.Color
            txtColor3.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnColor4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor4.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor4.BackColor = color_dlg.Color
            txtColor4.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnColor5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor5.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor5.BackColor = color_dlg.Color
            txtColor5.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnColor6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor6.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor6.BackColor = color_dlg.Color
            txtColor6.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnColor7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor7.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor7.BackColor = color_dlg.Color
            txtColor7.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnCol5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCol5.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlCol5.BackColor = color_dlg.Color
            txtCol5.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnCol6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCol6.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlCol6.BackColor = color_dlg.Color
            txtCol6.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnCol7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCol7.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlCol7.BackColor = color_dlg.Color
            txtCol7.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnCol8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCol8.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlCol8.BackColor = color_dlg.Color
            txtCol8.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnCol9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCol9.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlCol9.BackColor = color_dlg.Color
            txtCol9.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnColor8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor8.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor8.BackColor = color_dlg.Color
            txtColor8.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnColor9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColor9.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlColor9.BackColor = color_dlg.Color
            txtColor9.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
    Private Sub btnCol10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCol10.Click
        On Error Resume Next
        If color_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pnlCol10.BackColor = color_dlg.Color
            txtCol10.Text = color_dlg.Color.ToArgb
        End If
        Build_Ready()
    End Sub
#End Region

    Private Sub btnOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        On Error Resume Next
        ' An empty path is ignored and nothing is opened.
        If txtBuildPath.Text <> "" Then
            Open_Archive(txtBuildPath.Text)
        End If

    End Sub
End Class
