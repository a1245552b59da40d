''' <summary>
''' Builds tool.exe command lines from the level names typed into the text boxes, with one button
''' per tool subcommand. Each button rejects an empty box with a message before anything starts,
''' then launches the process and only releases its handle, so the form never waits for the tool. No
''' handler keeps state; all input comes from the boxes at click time.
''' </summary>
Public Class form
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only an empty box is rejected; the name is passed on in quotes.
        If tiffTxt.Text = "" Then
            MsgBox("Please enter a name!")
            Exit Sub
        End If
        ' Name "foo" gives bitmaps "levels\foo\bitmaps".
        Process.Start("tool.exe", "bitmaps ""levels\" + tiffTxt.Text + "\bitmaps""")?.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2 ends the whole application, not just this window.
        Application.Exit()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If structureTxt.Text = "" Then
            MsgBox("Please enter a name!")
            Exit Sub
        End If
        ' Name "foo" gives structure "levels\foo" "foo".
        Process.Start("tool.exe", "structure ""levels\" + structureTxt.Text + """ """ + structureTxt.Text + """")?.Dispose()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If intensityTxt.Text = "" Then
            MsgBox("Enter an Intensity Value!")
            Exit Sub
        ElseIf lightmapsTxt.Text = "" Then
            MsgBox("Please enter a name!")
            Exit Sub
        ElseIf Not IsNumeric(intensityTxt.Text) Then
            MsgBox("Enter an Intensity Value!")
            Exit Sub
        ElseIf intensityTxt.Text > 0.9 Then
            MsgBox("Please use a value less than what you have entered!")
            Exit Sub
        End If
        ' Name "foo" with intensity 0.5 gives lightmaps "levels\foo\foo" "foo" 0 0.5.
        Process.Start("tool.exe", "lightmaps ""levels\" + lightmapsTxt.Text + "\" + lightmapsTxt.Text + """ """ + lightmapsTxt.Text + """ 0 " + intensityTxt.Text)?.Dispose()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If mapTxt.Text = "" Then
            MsgBox("Please enter a name!")
            Exit Sub
        End If
        ' Name "foo" gives build-cache-file "levels\foo\foo".
        Process.Start("tool.exe", "build-cache-file ""levels\" + mapTxt.Text + "\" + mapTxt.Text + """")?.Dispose()
    End Sub

    Private Sub form_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The relative name readme.txt is resolved against the current working directory.
        Process.Start("notepad.exe", "readme.txt")?.Dispose()
    End Sub
End Class
