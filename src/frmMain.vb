' Lets the user pick a JPG and make it the logon screen background, or undo that. Choosing a file
' through dlgOpen validates it and fills the text box. Apply then reads the text box, sets the
' OEMBackground registry flag to 1 and copies the image to
' system32\oobe\info\backgrounds\backgroundDefault.jpg. Restore sets the flag to 0 and deletes
' that copy, and Apply calls it on any failure to roll back. Both depend on systemdir, which only
' the Load handler sets.
Imports System.IO
Imports Microsoft.Win32


Public Class frmMain
    ''' <summary>
    ''' Apply overwrites this from txtBGFile.Text, so the text box, not the dialog result, decides
    ''' what gets copied.
    ''' </summary>
    Dim bgfile As String
    Dim systemdir As String
    Public Sub Apply()
        Try
            bgfile = txtBGFile.Text
            
            ' Only emptiness is checked here; the existence, extension and size checks live in
            ' dlgOpen_FileOk.
            If bgfile = "" Then
                MsgBox("You have not selected a JPG image file", MsgBoxStyle.Information, "Error")
                Exit Sub
            End If

            ' The flag is set before the copy, so a failed copy reaches the Catch and Restore
            ' resets it to 0.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\Background", "OEMBackground", 1, RegistryValueKind.DWord)
            ' Either branch leaves the backgrounds folder in place before the copy.
            If Directory.Exists(systemdir & "\oobe\info") = False Then
                Directory.CreateDirectory(systemdir & "\oobe\info")
                Directory.CreateDirectory(systemdir & "\oobe\info\backgrounds")
            Else
                If Directory.Exists(systemdir & "\oobe\info\backgrounds") = False Then
                    Directory.CreateDirectory(systemdir & "\oobe\info\backgrounds")
                End If
            End If

            ' Overwrite is True, so applying again replaces the earlier image.
            File.Copy(bgfile, systemdir & "\oobe\info\backgrounds\backgroundDefault.jpg", True)
            MsgBox("LogonUI Background Changed Successfully!", MsgBoxStyle.OkOnly, "Successfully")

        Catch ex As Exception
            MsgBox("Failed" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Failed")
            ' Restore shows its own message box, so a failed apply shows two.
            Restore()
        End Try

    End Sub

    Public Sub Restore()
        Try
            ' Restore also runs when nothing was applied; the flag is still written, and the
            ' missing file is skipped.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\Background", "OEMBackground", 0, RegistryValueKind.DWord)

            If File.Exists(systemdir & "\oobe\info\backgrounds\backgroundDefault.jpg") = True Then
                File.Delete(systemdir & "\oobe\info\backgrounds\backgroundDefault.jpg")
            End If
            MsgBox("LogonUI Background has been Restored Successfully!", MsgBoxStyle.OkOnly, "Successfully")

        Catch ex As Exception
            MsgBox("Restore Failed" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Restore failed")
        End Try


    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        dlgOpen.ShowDialog()
    End Sub

    Private Sub dlgOpen_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dlgOpen.FileOk
        ' Checks run in order: existence, extension compared case-insensitively (".JPG" passes,
        ' ".jpeg" fails), then a 512000-byte limit (512000 passes, 512001 fails). A pass exits
        ' early; any failure falls through and clears both the field and the text box.
        bgfile = dlgOpen.FileName
        Dim fileinfo As New FileInfo(bgfile)
        If fileinfo.Exists = False Then
            MsgBox("File does not exist", MsgBoxStyle.Information, "Error")
        ElseIf Not String.Equals(fileinfo.Extension, ".jpg", StringComparison.OrdinalIgnoreCase) Then
            MsgBox("This is not a JPG image file", MsgBoxStyle.Information, "Error")
        ElseIf fileinfo.Length > 512000 Then
            MsgBox("The file size is bigger than 512 KB", MsgBoxStyle.Information, "Error")
        Else
            txtBGFile.Text = bgfile
            Exit Sub
        End If
        bgfile = ""
        txtBGFile.Text = ""
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Apply()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' End stops the program before systemdir is assigned.
        If My.Computer.Info.OSFullName.IndexOf("Windows 7", StringComparison.CurrentCultureIgnoreCase) = -1 Then
            MsgBox("Cannot run the software. You are not running Windows 7. This only runs on Windows 7.", MsgBoxStyle.Information, "Error")
            End
        End If
        ' With windir set to C:\Windows this gives C:\Windows\system32.
        systemdir = Environment.GetEnvironmentVariable("windir") & "\system32"

    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        Restore()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        About.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both the button and the Exit menu item end the program at once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' Uses the same dialog as btnBrowse, so the file still goes through dlgOpen_FileOk.
        dlgOpen.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub HelpSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpSoftwareToolStripMenuItem.Click
        HelpSoftware.ShowDialog()
    End Sub

    Private Sub OnlineSupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineSupportToolStripMenuItem.Click
        Process.Start("http://galdadex.weebly.com")
    End Sub
End Class
