''' <summary>
''' Drives frmMain as the program builds it: the form is shown, its buttons are clicked, and the
''' state that the file dialogs would set is set through reflection.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' The eight bar image controls, also used to name each picked file and each package part, e.g.
    ''' "/menubar_h.png"; a bar's index sets its test bitmap width, so every image differs.
    ''' </summary>
    Private Shared ReadOnly Bars As String() = {"menubar_h", "toolbar_h", "switchbar_h", "statusbar_h", _
                                                "menubar_v", "toolbar_v", "switchbar_v", "statusbar_v"}
    ''' <summary>Each colour box with the .argb part it is written to, in Create_Archive's order.</summary>
    Private Shared ReadOnly Colours As String(,) = { _
        {"txtCol1", "toolbar"}, {"txtColor1", "LogTextBackground"}, {"txtColor2", "SendTextBackground"}, _
        {"txtColor3", "OnlineListBackground"}, {"txtColor4", "LogTextForeground"}, _
        {"txtColor5", "SendTextForeground"}, {"txtColor6", "OnlineListForeground"}, _
        {"txtColor7", "BackgroundColor"}, {"txtCol5", "ToolBarButtonBorder"}, _
        {"txtCol6", "ToolBarButtonFill"}, {"txtCol7", "ToolBarButtonFillSelected"}, _
        {"txtCol8", "ToolBarButtonFillPressed"}, {"txtCol9", "ToolBarButtonFillSelectedChecked"}, _
        {"txtColor8", "FlashingBackground"}, {"txtColor9", "FlashingForeground"}, {"txtCol10", "MenuTextColor"}}

    ''' <summary>
    ''' A fresh random folder under the temp path holds the picked images and the package; Dispose
    ''' deletes it with everything in it.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Every Build writes to this path unless a test sets another, and ReadParts reads the result
    ''' from it.
    ''' </summary>
    Private ReadOnly pkg As String = Path.Combine(dir, "out.elzip")
    ''' <summary>The titles of the message boxes that the closer shut.</summary>
    Private ReadOnly titles As New List(Of String)
    ''' <summary>
    ''' A Tick-based timer raised through the message loop, so it can fire while a window opened by
    ''' a click is still showing and close it, letting PerformClick return.
    ''' </summary>
    Private WithEvents closer As New Timer With {.Interval = 100}

    Public Sub New()
        ' The folder must exist before FilledForm saves images into it.
        Directory.CreateDirectory(dir)
        closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is disposed before the folder goes, so no tick runs during teardown.
        closer.Dispose()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>Closes every window but frmMain, such as the message box a Build shows.</summary>
    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        ' ToArray takes a snapshot, because closing a form changes Application.OpenForms while it
        ' is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not TypeOf f Is frmMain Then
                ' The title is kept so tests can check which outcome was reported, such as
                ' "Completed!" or "Failed!".
                titles.Add(f.Text)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Looks for a non-public instance property first and falls back to a field of that name; a
    ''' name that is neither makes GetField return Nothing and the call throw. Callers use the
    ''' Object result late-bound.
    ''' </summary>
    Private Shared Function Member(ByVal form As frmMain, ByVal name As String) As Object
        Dim p As PropertyInfo = GetType(frmMain).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        If p IsNot Nothing Then Return p.GetValue(form)
        Return GetType(frmMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Private Shared Sub SetPath(ByVal form As frmMain, ByVal filePath As String)
        ' Both the field and the text box are set, matching what the save dialog would leave
        ' behind.
        GetType(frmMain).GetField("saveFilePath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, filePath)
        Member(form, "txtBuildPath").Text = filePath
    End Sub

    Private Shared Sub Run(ByVal form As frmMain, ByVal name As String, ByVal ParamArray args As Object())
        ' Any exception from the invoked method surfaces wrapped in a TargetInvocationException.
        GetType(frmMain).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, args)
    End Sub

    Private Shared Function Build(ByVal form As frmMain) As Button
        ' The Object result is converted to Button on return.
        Return Member(form, "btnBuild")
    End Function

    ''' <summary>
    ''' A shown frmMain with eight images picked as the open-dialog handlers pick them, sixteen
    ''' distinct colours, a signature and the build path pkg.
    ''' </summary>
    Private Function FilledForm() As frmMain
        Dim form As New frmMain()
        ' Shown so that Button.PerformClick, which does nothing unless the button can be selected,
        ' actually clicks.
        form.Show()
        For i As Integer = 0 To Bars.Length - 1
            Dim png As String = Path.Combine(dir, "pick_" & Bars(i) & ".png")
            ' Width 2 + i gives each bar its own bytes: menubar_h is 2x3, statusbar_v is 9x3, so a
            ' swapped part fails the compare.
            Using bmp As New Bitmap(2 + i, 3)
                bmp.Save(png, Imaging.ImageFormat.Png)
            End Using
            Member(form, Bars(i)).BackgroundImage = Image.FromFile(png)
            ' The Tag holds the picked file's path; Build_Ready treats a bar as chosen by its Tag,
            ' not its image.
            Member(form, Bars(i)).Tag = png
        Next
        For i As Integer = 0 To Colours.GetLength(0) - 1
            ' Colour texts run from "-1000" for txtCol1 down to "-1015" for txtCol10 at index 15,
            ' all distinct.
            Member(form, Colours(i, 0)).Text = CStr(-1000 - i)
        Next
        SetPath(form, pkg)
        ' Its TextChanged handler runs Build_Ready.
        Member(form, "txtWrite").Text = "signed"
        Return form
    End Function

    ''' <summary>Every part of the package at filePath, by part name.</summary>
    Private Shared Function ReadParts(ByVal filePath As String) As Dictionary(Of String, Byte())
        Dim parts As New Dictionary(Of String, Byte())
        Using pack As Package = Package.Open(filePath, FileMode.Open, FileAccess.Read)
            For Each part As PackagePart In pack.GetParts()
                Using ms As New MemoryStream()
                    part.GetStream().CopyTo(ms)
                    ' Keys are the part URIs as written, such as "/files.txt".
                    parts(part.Uri.OriginalString) = ms.ToArray()
                End Using
            Next
        End Using
        Return parts
    End Function

    Private Shared Function PartText(ByVal parts As Dictionary(Of String, Byte()), ByVal name As String) As String
        ' Reads the part's bytes as text with StreamReader's default UTF-8 decoding.
        Return New StreamReader(New MemoryStream(parts(name))).ReadToEnd()
    End Function

    <Fact>
    Public Sub Build_writes_every_part_and_gives_the_form_back()
        Using form As frmMain = FilledForm()
            ' FilledForm set every input, so Build_Ready has already enabled Build.
            Assert.True(Build(form).Enabled)
            Build(form).PerformClick()

            Dim parts As Dictionary(Of String, Byte()) = ReadParts(pkg)
            Assert.Equal(Member(form, "files_txt"), PartText(parts, "/files.txt"))
            Assert.Equal("signed", PartText(parts, "/signature.txt"))
            ' Build writes layout version 2.
            Assert.Equal("2", PartText(parts, "/Layout.version"))
            For Each bar As String In Bars
                Assert.Equal(File.ReadAllBytes(Path.Combine(dir, "pick_" & bar & ".png")), parts("/" & bar & ".png"))
            Next
            For i As Integer = 0 To Colours.GetLength(0) - 1
                Assert.Equal(CStr(-1000 - i), PartText(parts, "/" & Colours(i, 1) & ".argb"))
            Next
            Assert.Contains("Completed!", titles)
            ' After a Build the editing panels and buttons are enabled again.
            For Each name As String In {"pnlSelectColor", "pnlSelectCol", "pnlSelectPic", "pnlSignature", "btnSavePack", "btnBuild", "btnReset"}
                Assert.True(Member(form, name).Enabled, name)
            Next

            ' A Build that cannot write the package, or finds a picked image gone, is reported,
            ' not passed off as built.
            titles.Clear()
            ' The folder "gone" does not exist, so writing the package fails.
            SetPath(form, Path.Combine(dir, "gone", "out.elzip"))
            Build(form).PerformClick()
            SetPath(form, pkg)
            ' Removing one picked file makes the next Build fail while the path is valid.
            File.Delete(Path.Combine(dir, "pick_statusbar_v.png"))
            Build(form).PerformClick()
            ' Titles were cleared above, so exactly the two failures must be recorded, with no
            ' "Completed!".
            Assert.Equal({"Failed!", "Failed!"}, titles)
            Assert.True(Build(form).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Build_is_on_only_when_all_is_set_and_Reset_All_turns_it_off()
        Using form As frmMain = FilledForm()
            ' One empty colour box is enough to keep Build off.
            Member(form, "txtCol9").Text = ""
            Run(form, "Build_Ready")
            Assert.False(Build(form).Enabled)

            Member(form, "txtCol9").Text = "-1"
            Dim picked As Object = Member(form, "statusbar_v").Tag
            ' The image stays set, but with the Tag cleared the bar no longer counts as chosen.
            Member(form, "statusbar_v").Tag = Nothing
            Run(form, "Build_Ready")
            Assert.False(Build(form).Enabled)
            Member(form, "statusbar_v").Tag = picked
            Run(form, "Build_Ready")
            Assert.True(Build(form).Enabled)

            Member(form, "btnReset").PerformClick()
            For Each bar As String In Bars
                Assert.Null(Member(form, bar).BackgroundImage)
                ' Appending "" turns a Nothing Tag into "", so both cleared forms pass.
                Assert.Equal("", Member(form, bar).Tag & "")
            Next
            For i As Integer = 0 To Colours.GetLength(0) - 1
                Assert.Equal("", Member(form, Colours(i, 0)).Text)
            Next
            Assert.Equal("", Member(form, "txtWrite").Text)
            Assert.Equal("", Member(form, "txtBuildPath").Text)
            Assert.Equal("", Member(form, "saveFilePath"))
            Assert.False(Build(form).Enabled)

            ' Everything but the images again.
            For i As Integer = 0 To Colours.GetLength(0) - 1
                Member(form, Colours(i, 0)).Text = "-1"
            Next
            SetPath(form, pkg)
            Member(form, "txtWrite").Text = "signed"
            ' Setting txtWrite runs Build_Ready, which stays off because no images are picked.
            Assert.False(Build(form).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Open_Package_loads_a_built_package_and_Build_writes_it_again()
        Using built As frmMain = FilledForm()
            ' The first form is disposed once it has built, so the second form starts from
            ' nothing.
            Build(built).PerformClick()
        End Using
        Dim first As Dictionary(Of String, Byte()) = ReadParts(pkg)

        Using form As New frmMain()
            form.Show()
            ' btnOpen_Click reads the package path from this box instead of an open dialog.
            Member(form, "txtBuildPath").Text = pkg
            Run(form, "btnOpen_Click", form, EventArgs.Empty)
            For Each bar As String In Bars
                Assert.NotNull(Member(form, bar).BackgroundImage)
                ' Each image is unpacked to a file named by the Tag whose bytes match the built
                ' part.
                Assert.Equal(first("/" & bar & ".png"), File.ReadAllBytes(Member(form, bar).Tag))
            Next
            For i As Integer = 0 To Colours.GetLength(0) - 1
                Assert.Equal(CStr(-1000 - i), Member(form, Colours(i, 0)).Text)
            Next
            ' Index 15 is txtCol10, so its panel shows -1000 - 15 = -1015.
            Assert.Equal(-1000 - 15, Member(form, "pnlCol10").BackColor.ToArgb())
            Assert.Equal("signed", Member(form, "txtWrite").Text)
            Assert.Equal(0, Member(form, "incorrect_layout_version"))
            ' The "Completed!" title from the first Build may remain; any other title is a fault.
            Assert.Empty(titles.Where(Function(t) t <> "Completed!"))
            Assert.True(Build(form).Enabled)
            Build(form).PerformClick()
        End Using

        Dim second As Dictionary(Of String, Byte()) = ReadParts(pkg)
        ' The package's own relationships and core properties carry the build time and are left out.
        Dim layoutParts As String() = first.Keys.Where(Function(n) Not n.StartsWith("/package/") And Not n.StartsWith("/_rels/")).ToArray()
        ' 27 = 8 images + 16 colours + files.txt, signature.txt and Layout.version.
        Assert.Equal(27, layoutParts.Length)
        For Each name As String In layoutParts
            ' A rebuild from the loaded form must reproduce every layout part byte for byte.
            Assert.Equal(first(name), second(name))
        Next
    End Sub

    <Fact>
    Public Sub Open_Package_of_another_layout_version_warns_and_still_loads()
        Using pack As Package = Package.Open(pkg, FileMode.Create)
            ' Only a version "1" part and the toolbar colour are written, so the load is partial.
            For Each p As String() In {New String() {"/Layout.version", "1"}, New String() {"/toolbar.argb", "-1000"}}
                Dim bites As Byte() = Text.Encoding.UTF8.GetBytes(p(1))
                pack.CreatePart(New Uri(p(0), UriKind.Relative), "application/zip").GetStream().Write(bites, 0, bites.Length)
            Next
        End Using

        Using form As New frmMain()
            form.Show()
            Member(form, "txtBuildPath").Text = pkg
            Run(form, "btnOpen_Click", form, EventArgs.Empty)
            Assert.NotEqual(0, Member(form, "incorrect_layout_version"))
            Assert.Contains("Incorrect Layout Version!", titles)
            ' The toolbar part loads into txtCol1 and paints pnlCol1 with the same value.
            Assert.Equal("-1000", Member(form, "txtCol1").Text)
            Assert.Equal(-1000, Member(form, "pnlCol1").BackColor.ToArgb())
            ' The package holds no images, so no bar counts as chosen.
            Assert.Equal("", Member(form, "menubar_h").Tag & "")
            ' With no images and the other colours missing, Build stays off.
            Assert.False(Build(form).Enabled)
        End Using
    End Sub
End Class
