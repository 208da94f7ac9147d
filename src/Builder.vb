''' <summary>
''' Main editor form. Each command button appends one line, ending in a new line, to Text1. Nothing
''' is written to disk until Save.
''' </summary>
Public Class Builder

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Text1.Text += "@echo off" & vbNewLine
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Text1.Text += "pause" & vbNewLine
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Text1.Text += "cls" & vbNewLine
    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Text1.Text += "exit" & vbNewLine
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Text1.Text += "net view" & vbNewLine
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Text1.Text += "ipconfig /all" & vbNewLine
    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Text1.Text += "netstat" & vbNewLine
    End Sub
    ''' <summary>
    ''' Opening replaces the editor contents rather than appending to them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim readfile As New IO.StreamReader(OpenFileDialog1.FileName)
            Text1.Text = readfile.ReadToEnd
            readfile.Close()
        End If
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Text1.Text += "start notepad.exe" & vbNewLine
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Text1.Text += "start command.com" & vbNewLine
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Text1.Text += "start iexplore" & vbNewLine
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Text1.Text += "shutdown -s" & vbNewLine
    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Text1.Text += "shutdown -r" & vbNewLine
    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Text1.Text += "shutdown -l" & vbNewLine
    End Sub
    ''' <summary>
    ''' Start Loop and End Loop both use the fixed label A, so each goto A pairs with a :A line. A
    ''' second loop reuses the same label.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Text1.Text += ":A" & vbNewLine
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Text1.Text += "goto A" & vbNewLine
    End Sub
    ''' <summary>
    ''' Commands that need input store their prefix in the hidden TextHide box and show the Enter
    ''' Text panel. The other panels are disabled so no second button can overwrite the prefix
    ''' before Submit or Cancel.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextHide.Text = "echo "
        Group1.Enabled = False
        Group2.Enabled = False
        Group3.Enabled = False
        Group4.Enabled = False
        Group5.Visible = True
        Text2.Text = ""
        Text2.Focus()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextHide.Text = "REM "
        Group1.Enabled = False
        Group2.Enabled = False
        Group3.Enabled = False
        Group4.Enabled = False
        Group5.Visible = True
        Text2.Text = ""
        Text2.Focus()
    End Sub
    ''' <summary>
    ''' Submit joins the prefix stored in TextHide with the typed text. For example, "ping " and
    ''' "localhost" give the line "ping localhost". An empty entry still writes the bare prefix.
    ''' Text2_KeyPress repeats these steps, so keep both in step.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Text1.Text += TextHide.Text & Text2.Text & vbNewLine
        Group1.Enabled = True
        Group2.Enabled = True
        Group3.Enabled = True
        Group4.Enabled = True
        Group5.Visible = False
    End Sub
    ''' <summary>
    ''' Cancel restores the panels without touching Text1. The stored prefix stays, but the next
    ''' prompt overwrites it.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Group1.Enabled = True
        Group2.Enabled = True
        Group3.Enabled = True
        Group4.Enabled = True
        Group5.Visible = False
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Prefixes end in a space so the typed argument stays separate from the command.
        TextHide.Text = "start iexplore "
        Group1.Enabled = False
        Group2.Enabled = False
        Group3.Enabled = False
        Group4.Enabled = False
        Group5.Visible = True
        Text2.Text = ""
        Text2.Focus()
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        TextHide.Text = "ping "
        Group1.Enabled = False
        Group2.Enabled = False
        Group3.Enabled = False
        Group4.Enabled = False
        Group5.Visible = True
        Text2.Text = ""
        Text2.Focus()
    End Sub
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        TextHide.Text = "start "
        Group1.Enabled = False
        Group2.Enabled = False
        Group3.Enabled = False
        Group4.Enabled = False
        Group5.Visible = True
        Text2.Text = ""
        Text2.Focus()
    End Sub
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' %0 expands to the running script's own path, so the generated script deletes itself.
        Text1.Text += "del %0" & vbNewLine
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Text1.Text += "start firefox.exe" & vbNewLine
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        My.Forms.Form2.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The writer below opens in append mode, so an existing file must be deleted first.
            ' Otherwise saving over it would add the script after the old contents.
            If My.Computer.FileSystem.FileExists(SaveFileDialog1.FileName) = True Then
                Kill(SaveFileDialog1.FileName)
            End If
            Dim objWriter As New IO.StreamWriter(SaveFileDialog1.FileName, True)
            objWriter.Write(Text1.Text)
            objWriter.Close()
        End If
    End Sub
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Me.Close()
    End Sub
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Text1.Text = ""
    End Sub
    Private Sub Text2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        ' Pressing Enter in the input box does the same as Submit.
        If e.KeyChar = vbCr Then
            Text1.Text += TextHide.Text & Text2.Text & vbNewLine
            Group1.Enabled = True
            Group2.Enabled = True
            Group3.Enabled = True
            Group4.Enabled = True
            Group5.Visible = False
        End If
    End Sub

End Class
