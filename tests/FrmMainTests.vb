' Each test begins behind the Windows 7 check: frmMain is created but never shown, so its Load
' does not run, and systemdir is set as Load sets it after the check.
Public Class FrmMainTests
    Const BackgroundKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\Background"
    ''' <summary>
    ''' Every apply and restore test reads the OEMBackground value back from this real machine key,
    ''' not from anything under root.
    ''' </summary>
    ReadOnly root As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())

    Private Function NewMain() As frmMain
        Directory.CreateDirectory(root)
        Dim f As New frmMain()
        ' Sets the private systemdir field through reflection, so the image is copied under root
        ' and never into the real system folder.
        GetType(frmMain).GetField("systemdir", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, root & "\system32")
        Return f
    End Function

    ''' <summary>
    ''' This is the path where apply is expected to place the chosen image, below systemdir.
    ''' </summary>
    Private Function Copied() As String
        Return Path.Combine(root, "system32", "oobe", "info", "backgrounds", "backgroundDefault.jpg")
    End Function

    ''' <summary>
    ''' An 8 by 8 bitmap saved as JPEG stays far below the size limit, so it is a valid choice.
    ''' </summary>
    Private Function NewJpg(ByVal name As String) As String
        Dim file As String = Path.Combine(root, name)
        Using bmp As New Drawing.Bitmap(8, 8)
            bmp.Save(file, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Return file
    End Function

    ' Raises an event as the control itself does, through its protected On... method.
    Private Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        ' GetMethod with NonPublic and Instance finds the protected On... member, and Invoke
        ' passes e as its single argument.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ' Runs action while a timer answers each window it opens: a message box is closed, a form of
    ' the program is left by its Button1. Returns the windows in the order they opened; one that
    ' is still open after ten seconds is closed and fails the test.
    Private Function Answer(ByVal action As Action) As List(Of Form)
        Dim opened As New List(Of Form)
        Dim ticks As Integer = 0
        ' This is the Windows Forms timer, so it ticks only while a message loop runs, such as the
        ' modal loop of a box that action shows.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ticks += 1
                                   ' After 100 ticks of 100 ms (ten seconds), every window seen so
                                   ' far is closed, so a stuck modal loop can return.
                                   If ticks = 100 Then opened.ForEach(Sub(w) w.Close())
                                   ' ToList takes a snapshot, because closing or hiding a form
                                   ' changes OpenForms during the loop.
                                   For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' The opened list keeps a window from being answered twice
                                       ' on later ticks, and the form under test is never touched.
                                       If w.Visible AndAlso Not TypeOf w Is frmMain AndAlso Not opened.Contains(w) Then
                                           opened.Add(w)
                                           ' A window with a Button1 is one of the program's forms
                                           ' and is left by clicking it; any other window is
                                           ' closed directly.
                                           If w.Controls.ContainsKey("Button1") Then Raise(w.Controls("Button1"), "OnClick", EventArgs.Empty) Else w.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        ' If the ten seconds ran out, some window never went away by itself.
        Assert.True(ticks < 100, "a window stayed open")
        Return opened
    End Function

    ' A message box as "title: message".
    Private Function Notes(ByVal boxes As List(Of Form)) As String()
        ' Reads the non-public msgbox_text field from each box's own type, so every window passed
        ' here must have that field.
        Return boxes.Select(Function(b) b.Text & ": " & CStr(b.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(b))).ToArray()
    End Function

    Private Function Choose(ByVal f As frmMain, ByVal file As String) As String()
        f.dlgOpen.FileName = file
        ' Raising FileOk with a CancelEventArgs that is not cancelled acts as if the user pressed
        ' Open.
        Return Notes(Answer(Sub() Raise(f.dlgOpen, "OnFileOk", New ComponentModel.CancelEventArgs())))
    End Function

    <Fact>
    Public Sub ChoosingASmallJpgFillsTheTextBox()
        Dim f As frmMain = NewMain()
        Dim jpg As String = NewJpg("small.jpg")
        ' Choosing this file raises no box at all.
        Assert.Empty(Choose(f, jpg))
        Assert.Equal(jpg, f.txtBGFile.Text)
    End Sub

    <Fact>
    Public Sub ChoosingIsRefusedForAMissingFileAPngAndALargeJpg()
        Dim f As frmMain = NewMain()
        Dim good As String = NewJpg("good.jpg")
        Dim png As String = Path.Combine(root, "image.png")
        File.Copy(good, png)
        Dim large As String = Path.Combine(root, "large.jpg")
        ' A VB array bound of 512000 gives 512,001 zero bytes.
        File.WriteAllBytes(large, New Byte(512000) {})
        For Each refused In {({Path.Combine(root, "missing.jpg"), "Error: File does not exist"}),
                             ({png, "Error: This is not a JPG image file"}),
                             ({large, "Error: The file size is bigger than 512 KB"})}
            ' Choosing a good file first fills the text box, so the empty check after each refusal
            ' shows that the refusal cleared it.
            Choose(f, good)
            Assert.Equal({refused(1)}, Choose(f, refused(0)))
            Assert.Equal("", f.txtBGFile.Text)
        Next
    End Sub

    <Fact>
    Public Sub ApplyWithoutAFileStopsAndCopiesNothing()
        Dim f As frmMain = NewMain()
        Assert.Equal({"Error: You have not selected a JPG image file"}, Notes(Answer(Sub() Raise(f.btnApply, "OnClick", EventArgs.Empty))))
        ' The system32 folder is never created, so nothing was copied.
        Assert.False(Directory.Exists(Path.Combine(root, "system32")))
    End Sub

    <Fact>
    Public Sub ApplySetsTheFlagAndCopiesTheImage()
        Dim f As frmMain = NewMain()
        Dim jpg As String = NewJpg("chosen.jpg")
        Choose(f, jpg)
        Assert.Equal({"Successfully: LogonUI Background Changed Successfully!"}, Notes(Answer(Sub() Raise(f.btnApply, "OnClick", EventArgs.Empty))))
        Assert.Equal(1, Registry.GetValue(BackgroundKey, "OEMBackground", Nothing))
        Assert.Equal(File.ReadAllBytes(jpg), File.ReadAllBytes(Copied()))
    End Sub

    <Fact>
    Public Sub ApplyThatFailsRevertsWhatItDid()
        Dim f As frmMain = NewMain()
        Dim jpg As String = NewJpg("gone.jpg")
        Choose(f, jpg)
        ' Deleting the source after it was chosen makes the copy during apply fail.
        File.Delete(jpg)
        Dim titles = Answer(Sub() Raise(f.btnApply, "OnClick", EventArgs.Empty)).Select(Function(b) b.Text)
        ' The failure box comes first, then the success box of the revert, which sets the flag
        ' back to 0.
        Assert.Equal({"Failed", "Successfully"}, titles)
        Assert.Equal(0, Registry.GetValue(BackgroundKey, "OEMBackground", Nothing))
    End Sub

    <Fact>
    Public Sub RevertClearsTheFlagAndRemovesOnlyTheImage()
        Dim f As frmMain = NewMain()
        Choose(f, NewJpg("chosen.jpg"))
        Answer(Sub() Raise(f.btnApply, "OnClick", EventArgs.Empty))
        Assert.True(File.Exists(Copied()))
        Dim other As String = Path.Combine(root, "system32", "oobe", "info", "other.xml")
        ' This file belongs to no test step, so a restore that removes more than the copied image
        ' would delete it.
        File.WriteAllText(other, "not the program's")
        Assert.Equal({"Successfully: LogonUI Background has been Restored Successfully!"}, Notes(Answer(Sub() Raise(f.btnRestore, "OnClick", EventArgs.Empty))))
        Assert.Equal(0, Registry.GetValue(BackgroundKey, "OEMBackground", Nothing))
        Assert.False(File.Exists(Copied()))
        Assert.True(File.Exists(other))
    End Sub

    <Fact>
    Public Sub AboutButtonShowsTheAboutDialog()
        Dim f As frmMain = NewMain()
        Dim about As About = Assert.IsType(Of About)(Answer(Sub() Raise(f.btnAbout, "OnClick", EventArgs.Empty)).Single())
        Assert.Equal("15.0.5", about.Label7.Text)
        Assert.Contains("System Detected", about.Label6.Text)
        ' Clicking its Button1 leaves the About form hidden.
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub HelpSoftwareMenuShowsTheHelpDialog()
        Dim f As frmMain = NewMain()
        Dim help As HelpSoftware = Assert.IsType(Of HelpSoftware)(Answer(Sub() f.HelpSoftwareToolStripMenuItem.PerformClick()).Single())
        Assert.Equal("Help - Any LogonUI Changer", help.Text)
        ' Button1 only hides the help form, so the instance remains and can be shown again.
        Assert.False(help.Visible)
    End Sub
End Class
