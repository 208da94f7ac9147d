''' <summary>
''' Set Colors window. ComboBox1 holds the background colour and ComboBox2 the text colour, each
''' item starting with the digit that the batch color command takes.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Black background and white text, so neither box is ever left unselected.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 7
    End Sub
    ''' <summary>
    ''' Appends "color XY" to the main window, X the background digit and Y the text digit, then
    ''' closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Builder.Text1.Text += "color " & ComboBox1.Text.Substring(0, 1) & ComboBox2.Text.Substring(0, 1) & vbNewLine
        Me.Close()
    End Sub

End Class
