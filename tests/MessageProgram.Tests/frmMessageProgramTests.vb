''' <summary>
''' Each job of frmMessageProgram, clicked on the real form as a user would. The tests share one class so
''' that no two windows take the focus from each other.
''' </summary>
Public Class frmMessageProgramTests

    Const message1 As String = "Greetings.  This is message #1!" & vbNewLine
    Const message2 As String = "Howdy, all.  This is message #2!" & vbNewLine
    Const message3 As String = "Goodbye!  This is message #3."

    ''' <summary>
    ''' Shows a new form, puts earlier text in lblMessages, sets the controls, clicks the named button and
    ''' returns what lblMessages then shows.
    ''' </summary>
    Private Shared Function Click(buttonName As String, setControls As Action(Of Control.ControlCollection)) As String
        Using form As New frmMessageProgram()
            form.Show()
            form.Controls("lblMessages").Text = "Earlier text"
            setControls(form.Controls)
            CType(form.Controls(buttonName), Button).PerformClick()
            Click = form.Controls("lblMessages").Text
        End Using
        ' Lets the window go, so that the started program's window is the only one with its title.
        Application.DoEvents()
    End Function

    <Fact>
    Public Sub ButtonAShowsTheCheckedRadioButtonsMessage()
        Assert.Equal(message2, Click("btnRadioButtons", Sub(c) CType(c("rdoMessage2"), RadioButton).Checked = True))
        Assert.Equal("Earlier text", Click("btnRadioButtons", Sub(c) Return))
    End Sub

    <Fact>
    Public Sub ButtonBClearsThenShowsEachCheckedBoxsMessage()
        Assert.Equal(message1 & message3, Click("btnCheckboxes", Sub(c)
                                                                     CType(c("chkMessage1"), CheckBox).Checked = True
                                                                     CType(c("chkMessage3"), CheckBox).Checked = True
                                                                 End Sub))
        Assert.Equal("", Click("btnCheckboxes", Sub(c) Return))
    End Sub

    <Fact>
    Public Sub ButtonCShowsTheScrollBarsMessage()
        Assert.Equal(message3, Click("btnScrollbar", Sub(c) CType(c("vsbMessages"), VScrollBar).Value = 3))
        Assert.Equal(message1, Click("btnScrollbar", Sub(c) CType(c("vsbMessages"), VScrollBar).Value = 1))
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheLabel()
        Assert.Equal("", Click("btnClear", Sub(c) Return))
    End Sub

    ''' <summary>
    ''' Starts the built program as its users do and presses Goodbye!, which holds the first tab stop and so
    ''' has the focus when the window opens.
    ''' </summary>
    <Fact>
    Public Sub GoodbyeEndsTheStartedProgram()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MessageProgram.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Process.Start(New ProcessStartInfo("timeout", "30 xdotool search --sync --name ""Robin's Awesome Message Program"" windowfocus --sync key Return") With {.UseShellExecute = False}).WaitForExit()
            Dim ended = program.WaitForExit(30000)
            If Not ended Then program.Kill()
            Assert.True(ended, "Goodbye! did not end the program")
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub
End Class

