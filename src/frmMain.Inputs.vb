' Collects the inputs for a build on the main form and decides when a build may start. Each
' picture button loads an image into one of eight bar controls and keeps its path in that
' control's Tag. The color button keeps an ARGB value in a text box, and the save button records
' the output path. Every input handler ends by calling Build_Ready, which enables btnBuild only
' when the path, all eight Tags and each checked text box are non-empty. Reset_all clears that
' shared state, and btnBuild_Click locks the inputs, prepares the output and temporary folder,
' then calls Create_Archive.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub btnExit_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnExit.Click

        On Error Resume Next

        ' Closes the application's forms and ends its message loop; any error raised on the way is
        ' ignored.
        Application.Exit()

    End Sub

    ' HORIZONTAL
    Private Sub btn_menubar_h_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles btn_menubar_h.Click

        On Error Resume Next

        ' A cancelled dialog leaves the previous image and Tag in place.
        If openFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK And openFile_dlg.FileName <> "" Then
            ' Image.FromFile keeps the file open for as long as the image lives, which is why
            ' Reset_all disposes each image before dropping it.
            menubar_h.BackgroundImage = Image.FromFile(openFile_dlg.FileName)
            ' The Tag holds the chosen path. Build_Ready treats a non-empty Tag as "picture
            ' chosen", so a file that does not load as an image leaves the Tag as it was.
            If Err.Number = 0 Then menubar_h.Tag = openFile_dlg.FileName
        End If

        ' Runs on every path, a cancelled dialog included, so btnBuild always reflects the current
        ' inputs.
        Build_Ready()

    End Sub

    Private Sub btn_toolbar_h_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles btn_toolbar_h.Click

        On Error Resume Next

        ' All eight picture buttons share one open dialog, so it reopens on the last chosen file;
        ' the horizontal and vertical handlers differ only in the control they fill.
        If openFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK And openFile_dlg.FileName <> "" Then
            toolbar_h.BackgroundImage = Image.FromFile(openFile_dlg.FileName)
            If Err.Number = 0 Then toolbar_h.Tag = openFile_dlg.FileName
        End If

        Build_Ready()

    End Sub

    Private Sub btn_switchbar_h_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles btn_switchbar_h.Click

        On Error Resume Next

        If openFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK And openFile_dlg.FileName <> "" Then
            switchbar_h.BackgroundImage = Image.FromFile(openFile_dlg.FileName)
            If Err.Number = 0 Then switchbar_h.Tag = openFile_dlg.FileName
        End If

        Build_Ready()

    End Sub

    Private Sub btn_statusbar_h_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles btn_statusbar_h.Click

        On Error Resume Next

        If openFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK And openFile_dlg.FileName <> "" Then
            statusbar_h.BackgroundImage = Image.FromFile(openFile_dlg.FileName)
            If Err.Number = 0 Then statusbar_h.Tag = openFile_dlg.FileName
        End If

        Build_Ready()

    End Sub


    ' Vertical
    Private Sub btn_menubar_v_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles btn_menubar_v.Click

        On Error Resume Next

        If openFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK And openFile_dlg.FileName <> "" Then
            menubar_v.BackgroundImage = Image.FromFile(openFile_dlg.FileName)
            If Err.Number = 0 Then menubar_v.Tag = openFile_dlg.FileName
        End If

        Build_Ready()

    End Sub

    Private Sub btn_toolbar_v_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles btn_toolbar_v.Click

        On Error Resume Next

        If openFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK And openFile_dlg.FileName <> "" Then
            toolbar_v.BackgroundImage = Image.FromFile(openFile_dlg.FileName)
            If Err.Number = 0 Then toolbar_v.Tag = openFile_dlg.FileName
        End If

        Build_Ready()

    End Sub

    Private Sub btn_switchbar_v_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles btn_switchbar_v.Click

        On Error Resume Next

        If openFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK And openFile_dlg.FileName <> "" Then
            switchbar_v.BackgroundImage = Image.FromFile(openFile_dlg.FileName)
            If Err.Number = 0 Then switchbar_v.Tag = openFile_dlg.FileName
        End If

        Build_Ready()

    End Sub

    Private Sub btn_statusbar_v_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles btn_statusbar_v.Click

        On Error Resume Next

        If openFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK And openFile_dlg.FileName <> "" Then
            statusbar_v.BackgroundImage = Image.FromFile(openFile_dlg.FileName)
            If Err.Number = 0 Then statusbar_v.Tag = openFile_dlg.FileName
        End If

        Build_Ready()

    End Sub

    Private Sub btnCol1_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                    Handles btnCol1.Click
        On Error Resume Next
        If color_dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pnlCol1.BackColor = color_dlg.Color
            ' ToArgb packs alpha, red, green and blue into one signed integer, written here as
            ' decimal text: opaque red gives -65536. Build_Ready only checks that this text is
            ' non-empty.
            txtCol1.Text = color_dlg.Color.ToArgb()
        End If
        Build_Ready()

    End Sub

    Private Sub btnSavePack_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                        Handles btnSavePack.Click

        On Error Resume Next
        ' A cancelled dialog keeps the earlier path, so btnOpen below follows whatever path was
        ' set before.
        If saveFile_dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Build_Ready checks saveFilePath, not txtBuildPath, so both must be kept in step.
            saveFilePath = saveFile_dlg.FileName()
            txtBuildPath.Text = saveFilePath
        End If

        ' btnOpen depends only on the visible path, apart from the rest of the build inputs.
        If txtBuildPath.Text <> "" Then
            btnOpen.Enabled = True
        Else
            btnOpen.Enabled = False
        End If

        Build_Ready()

    End Sub

    ''' <summary>
    ''' Enables btnBuild when every required input is set and disables it otherwise, so it can be
    ''' called after any change. The Tags are compared to "" as strings, so a Tag of Nothing counts
    ''' as empty. Because the terms are joined with And rather than AndAlso, every term is
    ''' evaluated. With all eight pictures and all colors chosen but no save path, saveFilePath has
    ''' length 0 and the whole condition is False.
    ''' </summary>
    Private Sub Build_Ready()

        On Error Resume Next

        If saveFilePath.Length > 0 And _
            menubar_h.Tag <> "" And _
            toolbar_h.Tag <> "" And _
            switchbar_h.Tag <> "" And _
            statusbar_h.Tag <> "" And _
            menubar_v.Tag <> "" And _
            toolbar_v.Tag <> "" And _
            switchbar_v.Tag <> "" And _
            statusbar_v.Tag <> "" And _
            txtCol1.Text.Length > 0 And _
            txtCol5.Text.Length > 0 And _
            txtCol6.Text.Length > 0 And _
            txtCol7.Text.Length > 0 And _
            txtCol8.Text.Length > 0 And _
            txtCol9.Text.Length > 0 And _
            txtWrite.Text.Length > 0 And _
            txtColor1.Text.Length > 0 And _
            txtColor2.Text.Length > 0 And _
            txtColor3.Text.Length > 0 And _
            txtColor4.Text.Length > 0 And _
            txtColor5.Text.Length > 0 And _
            txtColor6.Text.Length > 0 And _
            txtColor7.Text.Length > 0 And _
            txtColor8.Text.Length > 0 And _
            txtColor9.Text.Length > 0 And _
            txtCol10.Text.Length > 0 _
            Then

            btnBuild.Enabled = True
        Else

            btnBuild.Enabled = False
        End If


    End Sub

    Private Sub txtWrite_TextChanged(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles txtWrite.TextChanged

        On Error Resume Next
        ' Each edit of the signature re-checks readiness; clearing it in Reset_all also lands
        ' here.
        Build_Ready()

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btnReset.Click

        On Error Resume Next
        Reset_all()
        ' Reset_all leaves txtBuildPath alone, so the visible path is cleared here as well.
        txtBuildPath.Text = ""

    End Sub

    Private Sub Reset_all()

        On Error Resume Next

        ' A bar with no image raises an error on Dispose; On Error Resume Next skips it and goes
        ' on to the next bar.
        menubar_h.BackgroundImage.Dispose()
        menubar_v.BackgroundImage.Dispose()
        toolbar_h.BackgroundImage.Dispose()
        toolbar_v.BackgroundImage.Dispose()
        switchbar_h.BackgroundImage.Dispose()
        switchbar_v.BackgroundImage.Dispose()
        statusbar_h.BackgroundImage.Dispose()
        statusbar_v.BackgroundImage.Dispose()

        ' The references are dropped after disposal so no control keeps painting a disposed image.
        menubar_h.BackgroundImage = Nothing
        menubar_v.BackgroundImage = Nothing
        toolbar_h.BackgroundImage = Nothing
        toolbar_v.BackgroundImage = Nothing
        switchbar_h.BackgroundImage = Nothing
        switchbar_v.BackgroundImage = Nothing
        statusbar_h.BackgroundImage = Nothing
        statusbar_v.BackgroundImage = Nothing

        ' Build_Ready and Create_Archive read the Tags, so they are cleared with the images.
        menubar_h.Tag = Nothing
        menubar_v.Tag = Nothing
        toolbar_h.Tag = Nothing
        toolbar_v.Tag = Nothing
        switchbar_h.Tag = Nothing
        switchbar_v.Tag = Nothing
        statusbar_h.Tag = Nothing
        statusbar_v.Tag = Nothing

        ' Emptying these boxes is what makes Build_Ready treat the colors as missing; the panels
        ' below only reset the previews.
        txtCol1.Text = ""
        txtCol5.Text = ""
        txtCol6.Text = ""
        txtCol7.Text = ""
        txtCol8.Text = ""
        txtCol9.Text = ""
        txtCol10.Text = ""

        pnlCol1.BackColor = Color.WhiteSmoke
        pnlCol5.BackColor = Color.WhiteSmoke
        pnlCol6.BackColor = Color.WhiteSmoke
        pnlCol7.BackColor = Color.WhiteSmoke
        pnlCol8.BackColor = Color.WhiteSmoke
        pnlCol9.BackColor = Color.WhiteSmoke
        pnlCol10.BackColor = Color.WhiteSmoke

        txtColor1.Text = ""
        txtColor2.Text = ""
        txtColor3.Text = ""
        txtColor4.Text = ""
        txtColor5.Text = ""
        txtColor6.Text = ""
        txtColor7.Text = ""
        txtColor8.Text = ""
        txtColor9.Text = ""

        pnlColor1.BackColor = Color.WhiteSmoke
        pnlColor2.BackColor = Color.WhiteSmoke
        pnlColor3.BackColor = Color.WhiteSmoke
        pnlColor4.BackColor = Color.WhiteSmoke
        pnlColor5.BackColor = Color.WhiteSmoke
        pnlColor6.BackColor = Color.WhiteSmoke
        pnlColor7.BackColor = Color.WhiteSmoke
        pnlColor8.BackColor = Color.WhiteSmoke
        pnlColor9.BackColor = Color.WhiteSmoke

        ' An empty path fails the first Build_Ready term, so the final call leaves btnBuild
        ' disabled.
        saveFilePath = ""
        txtWrite.Text = ""

        Build_Ready()

    End Sub

    Private Sub btnBuild_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btnBuild.Click

        On Error Resume Next
        ' The input panels and buttons are disabled so the inputs Create_Archive reads cannot
        ' change while it runs.
        pnlSelectColor.Enabled = False
        pnlSelectCol.Enabled = False
        pnlSelectPic.Enabled = False
        pnlSignature.Enabled = False
        btnSavePack.Enabled = False
        btnBuild.Enabled = False
        btnReset.Enabled = False

        ' Any file already at the output path is removed first, so the build does not run into the
        ' earlier archive.
        If File.Exists(saveFilePath) Then
            File.Delete(saveFilePath)
        End If
        ' MkDir raises an error if tmpFolder already exists; On Error Resume Next lets the build
        ' carry on into Create_Archive either way.
        MkDir(tmpFolder)
        Create_Archive()

    End Sub

End Class
