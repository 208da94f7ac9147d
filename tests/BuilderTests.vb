''' <summary>
''' Each test runs on a thread of its own, so My.Forms gives it a fresh Builder, made and shown as
''' the program makes it.
''' </summary>
Public Class BuilderTests

    ''' <summary>
    ''' Runs body on a new single-threaded-apartment thread and waits for it to finish. Any
    ''' exception is kept in failure and rethrown on the calling thread, so the test runner sees it.
    ''' </summary>
    Private Shared Sub OnUiThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim ui As New Threading.Thread(Sub()
                                           Try
                                               body()
                                           Catch ex As Exception
                                               failure = ex
                                           Finally
                                               ' The list is copied first because disposing a form
                                               ' removes it from OpenForms while the loop walks it.
                                               ' Disposing every open form means the next test's
                                               ' thread starts with none left over.
                                               For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                   form.Dispose()
                                               Next
                                           End Try
                                       End Sub)
        ' The apartment state has to be set before Start, and Windows Forms controls and dialogs
        ' need STA.
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        ui.Join()
        ' The original exception becomes the InnerException, so its stack trace is kept.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Showing the default instance creates its window handle, so its controls behave as they do
    ''' when the program runs.
    ''' </summary>
    Private Shared Function ShownBuilder() As Builder
        My.Forms.Builder.Show()
        Return My.Forms.Builder
    End Function

    ''' <summary>
    ''' Clicks the button that opens the dialog, then answers each modal window shown: with its
    ''' accept button, the dialog's file name set to fileName, or with its cancel button when
    ''' fileName is Nothing.
    ''' </summary>
    Private Shared Sub ClickAndAnswer(ByVal button As Button, ByVal dialog As FileDialog, ByVal fileName As String)
        ' Nothing becomes an empty name. In the cancel case the name is never used.
        dialog.FileName = If(fileName, "")
        ' A Windows Forms timer ticks through whichever message loop is running, so it still fires
        ' while a modal window pumps its own loop. Disposing it once the click returns stops the
        ' ticks.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' LastOrDefault takes the most recently opened modal form,
                                       ' so a window opened over another is answered first. When
                                       ' no modal form is open, the tick does nothing.
                                       Dim shown = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                                       If shown Is Nothing Then Return
                                       ' Posted, so that a window it opens in turn is answered by the next tick.
                                       shown.BeginInvoke(New Action(AddressOf If(fileName Is Nothing, shown.CancelButton, shown.AcceptButton).PerformClick))
                                   End Sub
            timer.Start()
            ' If the click handler shows its dialog modally, PerformClick returns only after that
            ' window closes.
            button.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub StartShowsBuilderAndCloseEndsTheProgram()
        ' The Idle handler runs once the loop started by Run first goes idle, which is after the
        ' startup form is shown. It checks that form and then clicks Button28, and Run must return
        ' for the asserts below to be reached.
        OnUiThread(Sub()
                       Dim app = My.Application
                       Dim seen As Builder = Nothing
                       Dim isDefaultInstance As Boolean
                       Dim closeOnIdle As EventHandler = Sub()
                                                             ' The handler is removed first, so later Idle events
                                                             ' during shutdown do not click again.
                                                             RemoveHandler Application.Idle, closeOnIdle
                                                             seen = app.OpenForms(0)
                                                             isDefaultInstance = seen Is My.Forms.Builder AndAlso seen.Visible
                                                             seen.Button28.PerformClick()
                                                         End Sub
                       AddHandler Application.Idle, closeOnIdle
                       ' Run blocks until the application's message loop ends, so the asserts
                       ' below only run after Button28 has closed the program.
                       app.Run(New String() {})
                       Assert.True(isDefaultInstance)
                       Assert.Equal("Auto Batch Creator", seen.Text)
                       Assert.NotNull(seen.PictureBox1.BackgroundImage)
                       ' This confirms that closing the main form also disposed it.
                       Assert.True(seen.IsDisposed)
                   End Sub)
    End Sub

    <Fact>
    Public Sub CommandButtonAppendsItsLine()
        OnUiThread(Sub()
                       Dim window = ShownBuilder()
                       ' Each click appends its own line after the text already there, so the two
                       ' lines appear in click order.
                       window.Button3.PerformClick()
                       window.Button17.PerformClick()
                       Assert.Equal("@echo off" & vbNewLine & "pause" & vbNewLine, window.Text1.Text)
                   End Sub)
    End Sub

    Private Shared Sub AssertPanelsUsable(ByVal window As Builder)
        Assert.True(window.Group1.Enabled AndAlso window.Group2.Enabled AndAlso window.Group3.Enabled AndAlso window.Group4.Enabled)
        Assert.False(window.Group5.Visible)
    End Sub

    <Fact>
    Public Sub PromptedCommandIsSubmittedByButtonOrEnterAndCancelAddsNothing()
        OnUiThread(Sub()
                       Dim window = ShownBuilder()
                       ' Button20 opens the prompt panel, Group5, and disables the four command
                       ' groups until it is answered. Button14 submits the typed text as "ping "
                       ' followed by that text.
                       window.Button20.PerformClick()
                       Assert.False(window.Group1.Enabled OrElse window.Group2.Enabled OrElse window.Group3.Enabled OrElse window.Group4.Enabled)
                       Assert.True(window.Group5.Visible)
                       window.Text2.Text = "localhost"
                       window.Button14.PerformClick()
                       Assert.Equal("ping localhost" & vbNewLine, window.Text1.Text)
                       AssertPanelsUsable(window)

                       window.Button20.PerformClick()
                       ' The prompt box starts empty each time it opens, so earlier input does not
                       ' carry over.
                       Assert.Equal("", window.Text2.Text)
                       window.Text2.Text = "localhost"
                       ' With no window manager no window is active to take typed keys, so the text box
                       ' is handed the Enter key press itself.
                       GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window.Text2, {New KeyPressEventArgs(ChrW(Keys.Enter))})
                       ' Enter submits the prompt exactly as Button14 does and appends the same
                       ' line again.
                       Assert.Equal("ping localhost" & vbNewLine & "ping localhost" & vbNewLine, window.Text1.Text)
                       AssertPanelsUsable(window)

                       ' The text is cleared so the cancel check below can compare against an
                       ' empty string.
                       window.Text1.Text = ""
                       window.Button5.PerformClick()
                       window.Text2.Text = "not wanted"
                       ' Button16 cancels the prompt that Button5 opened, so the typed text never
                       ' reaches Text1.
                       window.Button16.PerformClick()
                       Assert.Equal("", window.Text1.Text)
                       AssertPanelsUsable(window)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SetColorsAddsTheChosenColorLineEachTimeItOpens()
        OnUiThread(Sub()
                       Dim window = ShownBuilder()
                       window.Button15.PerformClick()
                       Dim colors = My.Forms.Form2
                       Assert.True(colors.Visible)
                       ' Index 1 and index 14 give the leading digits "1" and "E", so the line
                       ' expected is "color 1E".
                       colors.ComboBox1.SelectedIndex = 1
                       colors.ComboBox2.SelectedIndex = 14
                       colors.Button1.PerformClick()
                       Assert.Equal("color 1E" & vbNewLine, window.Text1.Text)
                       ' Form2 is shown non-modally, so closing it disposes the instance.
                       Assert.True(colors.IsDisposed)

                       window.Button15.PerformClick()
                       ' The default instance was disposed, so My.Forms makes a new Form2. Its
                       ' Load handler resets the boxes to indexes 0 and 7, which gives "color 07".
                       My.Forms.Form2.Button1.PerformClick()
                       Assert.EndsWith(vbNewLine & "color 07" & vbNewLine, window.Text1.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveReplacesTheChosenFileAndCancelWritesNothing()
        Dim path = IO.Path.GetTempFileName()
        ' The older content is longer than the new text. If the save left the file untruncated,
        ' leftover characters would remain, so the exact comparison proves the file was replaced.
        IO.File.WriteAllText(path, "an older and much longer script" & vbNewLine)
        OnUiThread(Sub()
                       Dim window = ShownBuilder()
                       window.Text1.Text = "pause" & vbNewLine
                       ClickAndAnswer(window.Button1, window.SaveFileDialog1, Nothing)
                       Assert.Equal("an older and much longer script" & vbNewLine, IO.File.ReadAllText(path))
                       ClickAndAnswer(window.Button1, window.SaveFileDialog1, path)
                   End Sub)
        ' The file is read only after OnUiThread has returned and every form has been disposed.
        Assert.Equal("pause" & vbNewLine, IO.File.ReadAllText(path))
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub OpenReplacesTheText()
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "REM loaded" & vbNewLine & "pause")
        OnUiThread(Sub()
                       Dim window = ShownBuilder()
                       window.Text1.Text = "cls" & vbNewLine
                       ClickAndAnswer(window.Button2, window.OpenFileDialog1, path)
                       ' The loaded text replaces "cls" entirely, and the file's lack of a final
                       ' newline is kept.
                       Assert.Equal("REM loaded" & vbNewLine & "pause", window.Text1.Text)
                   End Sub)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheText()
        OnUiThread(Sub()
                       Dim window = ShownBuilder()
                       window.Text1.Text = "cls" & vbNewLine
                       ' Button29 empties the script text completely.
                       window.Button29.PerformClick()
                       Assert.Equal("", window.Text1.Text)
                   End Sub)
    End Sub

End Class
