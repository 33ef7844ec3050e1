''' <summary>
''' Each button writes to lblMessages. Only the check box button can show more than one message at
''' once. The others show exactly one message or leave the text unchanged.
''' </summary>
Public Class frmMessageProgram

    '------------------------------------------------------------------
    ' [ PROJECT ]
    '
    ' Computing B
    ' Repetition and Integers
    ' Extra Exercise - Program Skeleton
    '------------------------------------------------------------------

    '------------------------------------------------------------------
    ' Variables
    '------------------------------------------------------------------
    Dim message1 As String = "Greetings.  This is message #1!" & vbNewLine
    ''' <summary>
    ''' message1 and message2 end with a line break, so appended messages each start on a new line.
    ''' For example, with all three boxes checked the label shows three lines.
    ''' </summary>
    Dim message2 As String = "Howdy, all.  This is message #2!" & vbNewLine
    ''' <summary>
    ''' No trailing break here because message3 is always added last.
    ''' </summary>
    Dim message3 As String = "Goodbye!  This is message #3."

    '------------------------------------------------------------------
    ' [ Sub: btnRadioButtons_Click() ]
    '
    ' Test the rdoMessage1 object and display message1 if it
    ' is checked via 'lblMessages'.
    ' Test the rdoMessage2 object and display message2 if it
    ' is checked via 'lblMessages'.
    ' Test the rdoMessage3 object and display message3 if it
    ' is checked via 'lblMessages'.
    ' NOTES: Finished.
    '------------------------------------------------------------------
    Private Sub btnRadioButtons_Click(sender As Object, e As EventArgs) Handles _
        btnRadioButtons.Click

        '------------------------------------------------------------------
        ' Test the rdoMessage1 object and display message1 if it
        ' is checked via 'lblMessages'.
        '------------------------------------------------------------------
        If rdoMessage1.Checked = True Then
            ' The radio buttons share the form as their container, so at most one is checked and
            ' at most one branch runs. If none is checked, the label keeps its previous text.
            lblMessages.Text = message1
        End If

        '------------------------------------------------------------------
        ' Test the rdoMessage2 object and display message2 if it
        ' is checked via 'lblMessages'.
        '------------------------------------------------------------------
        If rdoMessage2.Checked = True Then
            lblMessages.Text = message2
        End If

        '------------------------------------------------------------------
        ' Test the rdoMessage3 object and display message3 if it
        ' is checked via 'lblMessages'.
        '------------------------------------------------------------------
        If rdoMessage3.Checked = True Then
            lblMessages.Text = message3
        End If

    End Sub

    '------------------------------------------------------------------
    ' [ Sub: btnExit_Click() ]
    '
    ' End the program.
    ' NOTES: Finished.
    '------------------------------------------------------------------
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        '------------------------------------------------------------------
        ' End the program.
        '------------------------------------------------------------------
        End

    End Sub

    '------------------------------------------------------------------
    ' [ Sub: btnScrollbar_Click() ]
    '
    ' Test the vsbMessages.Value object and if it has a value of 1
    ' via 'lblMessages', display message1.
    ' Test the vsbMessages.Value object and if it has a value of 2
    ' via 'lblMessages', display message2.
    ' Test the vsbMessages.Value object and if it has a value of 3
    ' via 'lblMessages', display message3.
    ' NOTES: Start - stop each time both to display differnt messages.
    '------------------------------------------------------------------
    Private Sub btnScrollbar_Click(sender As Object, e As EventArgs) Handles _
       btnScrollbar.Click

        '------------------------------------------------------------------
        ' Test the vsbMessages.Value object and if it has a value of 1
        ' via 'lblMessages', display message1.
        '------------------------------------------------------------------
        If vsbMessages.Value = 1 Then
            ' The scroll bar has Minimum 1, Maximum 3 and LargeChange 1. The highest value a user
            ' can reach is 3 - 1 + 1 = 3, so exactly one of these branches always runs. Raising
            ' LargeChange would make value 3 unreachable by scrolling.
            lblMessages.Text = message1
        End If

        '------------------------------------------------------------------
        ' Test the vsbMessages.Value object and if it has a value of 2
        ' via 'lblMessages', display message2.
        '------------------------------------------------------------------
        If vsbMessages.Value = 2 Then
            lblMessages.Text = message2
        End If

        '------------------------------------------------------------------
        ' Test the vsbMessages.Value object and if it has a value of 3
        ' via 'lblMessages', display message3.
        '------------------------------------------------------------------
        If vsbMessages.Value = 3 Then
            lblMessages.Text = message3
        End If

    End Sub

    '------------------------------------------------------------------
    ' [ Sub: btnClear_Click() ]
    '
    ' Clear the 'lblMessages' object of all messages.
    ' NOTES: Finished.
    '------------------------------------------------------------------
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles _
        btnClear.Click

        '------------------------------------------------------------------
        ' Clear the 'lblMessages' object of all messages.
        '------------------------------------------------------------------
        lblMessages.Text = ""

    End Sub

    '------------------------------------------------------------------
    ' [ Sub: btnCheckboxes_Click() ]
    '
    ' Perform the btnClear_Click so nothing is left over and test
    ' the chkMessage1 object and display message1 if it has been
    ' checked via 'lblMessages'.
    ' Test the chkMessage2 object and display message2 if it has been
    ' checked via 'lblMessages'.
    ' Test the chkMessage3 object and display message3 if it has been
    ' checked via 'lblMessages'.
    ' NOTES: Finished.
    '------------------------------------------------------------------
    Private Sub btnCheckboxes_Click(sender As Object, e As EventArgs) _
        Handles btnCheckboxes.Click

        '------------------------------------------------------------------
        ' Perform the btnClear_Click so nothing is left over. 
        '------------------------------------------------------------------
        btnClear.PerformClick()

        '------------------------------------------------------------------
        ' Test the chkMessage1 object and display message1 if it has been
        ' checked via 'lblMessages'.
        '------------------------------------------------------------------
        If chkMessage1.Checked = True Then
            ' Assigning rather than appending is fine because the label was just cleared. Message
            ' 1 is always the first entry when checked.
            lblMessages.Text = message1
        End If

        '------------------------------------------------------------------
        ' Test the chkMessage2 object and display message2 if it has been
        ' checked via 'lblMessages'.
        '------------------------------------------------------------------
        If chkMessage2.Checked = True Then
            ' Appends, so the output order is always 1, 2, 3, whatever order the boxes were
            ' checked in.
            lblMessages.Text = lblMessages.Text & message2
        End If

        '------------------------------------------------------------------
        ' Test the chkMessage3 object and display message3 if it has been
        ' checked via 'lblMessages'.
        '------------------------------------------------------------------
        If chkMessage3.Checked = True Then
            ' With only boxes 1 and 3 checked, this gives two lines: message1 with its break, then
            ' message3.
            lblMessages.Text = lblMessages.Text & message3
        End If

    End Sub
End Class
