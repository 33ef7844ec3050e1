<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessageProgram
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessageProgram))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblMessages = New System.Windows.Forms.Label()
        Me.rdoMessage1 = New System.Windows.Forms.RadioButton()
        Me.rdoMessage2 = New System.Windows.Forms.RadioButton()
        Me.rdoMessage3 = New System.Windows.Forms.RadioButton()
        Me.btnRadioButtons = New System.Windows.Forms.Button()
        Me.vsbMessages = New System.Windows.Forms.VScrollBar()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnScrollbar = New System.Windows.Forms.Button()
        Me.chkMessage1 = New System.Windows.Forms.CheckBox()
        Me.chkMessage2 = New System.Windows.Forms.CheckBox()
        Me.chkMessage3 = New System.Windows.Forms.CheckBox()
        Me.btnCheckboxes = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblNum1 = New System.Windows.Forms.Label()
        Me.lblNum3 = New System.Windows.Forms.Label()
        Me.lblMessagesTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(31, 5)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(383, 38)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Robin's Message Program"
        '
        'lblMessages
        '
        Me.lblMessages.BackColor = System.Drawing.Color.White
        Me.lblMessages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessages.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessages.Location = New System.Drawing.Point(131, 52)
        Me.lblMessages.Name = "lblMessages"
        Me.lblMessages.Size = New System.Drawing.Size(260, 96)
        Me.lblMessages.TabIndex = 1
        '
        'rdoMessage1
        '
        Me.rdoMessage1.AutoSize = True
        Me.rdoMessage1.Location = New System.Drawing.Point(23, 176)
        Me.rdoMessage1.Name = "rdoMessage1"
        Me.rdoMessage1.Size = New System.Drawing.Size(84, 17)
        Me.rdoMessage1.TabIndex = 2
        Me.rdoMessage1.Text = "Message #1"
        Me.rdoMessage1.UseVisualStyleBackColor = True
        '
        'rdoMessage2
        '
        Me.rdoMessage2.AutoSize = True
        Me.rdoMessage2.Location = New System.Drawing.Point(23, 199)
        Me.rdoMessage2.Name = "rdoMessage2"
        Me.rdoMessage2.Size = New System.Drawing.Size(84, 17)
        Me.rdoMessage2.TabIndex = 3
        Me.rdoMessage2.Text = "Message #2"
        Me.rdoMessage2.UseVisualStyleBackColor = True
        '
        'rdoMessage3
        '
        Me.rdoMessage3.AutoSize = True
        Me.rdoMessage3.Location = New System.Drawing.Point(23, 222)
        Me.rdoMessage3.Name = "rdoMessage3"
        Me.rdoMessage3.Size = New System.Drawing.Size(84, 17)
        Me.rdoMessage3.TabIndex = 4
        Me.rdoMessage3.Text = "Message #3"
        Me.rdoMessage3.UseVisualStyleBackColor = True
        '
        'btnRadioButtons
        '
        Me.btnRadioButtons.Location = New System.Drawing.Point(21, 252)
        Me.btnRadioButtons.Name = "btnRadioButtons"
        Me.btnRadioButtons.Size = New System.Drawing.Size(75, 23)
        Me.btnRadioButtons.TabIndex = 1
        Me.btnRadioButtons.Text = "Button 'A'"
        Me.btnRadioButtons.UseVisualStyleBackColor = True
        '
        'vsbMessages
        '
        Me.vsbMessages.LargeChange = 1
        Me.vsbMessages.Location = New System.Drawing.Point(358, 176)
        Me.vsbMessages.Maximum = 3
        Me.vsbMessages.Minimum = 1
        Me.vsbMessages.Name = "vsbMessages"
        Me.vsbMessages.Size = New System.Drawing.Size(17, 63)
        Me.vsbMessages.TabIndex = 6
        Me.vsbMessages.Value = 1
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(256, 301)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "Goodbye!"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnScrollbar
        '
        Me.btnScrollbar.Location = New System.Drawing.Point(316, 252)
        Me.btnScrollbar.Name = "btnScrollbar"
        Me.btnScrollbar.Size = New System.Drawing.Size(75, 23)
        Me.btnScrollbar.TabIndex = 3
        Me.btnScrollbar.Text = "Button 'C'"
        Me.btnScrollbar.UseVisualStyleBackColor = True
        '
        'chkMessage1
        '
        Me.chkMessage1.AutoSize = True
        Me.chkMessage1.Location = New System.Drawing.Point(173, 177)
        Me.chkMessage1.Name = "chkMessage1"
        Me.chkMessage1.Size = New System.Drawing.Size(85, 17)
        Me.chkMessage1.TabIndex = 9
        Me.chkMessage1.TabStop = False
        Me.chkMessage1.Text = "Message #1"
        Me.chkMessage1.UseVisualStyleBackColor = True
        '
        'chkMessage2
        '
        Me.chkMessage2.AutoSize = True
        Me.chkMessage2.Location = New System.Drawing.Point(173, 199)
        Me.chkMessage2.Name = "chkMessage2"
        Me.chkMessage2.Size = New System.Drawing.Size(85, 17)
        Me.chkMessage2.TabIndex = 10
        Me.chkMessage2.TabStop = False
        Me.chkMessage2.Text = "Message #2"
        Me.chkMessage2.UseVisualStyleBackColor = True
        '
        'chkMessage3
        '
        Me.chkMessage3.AutoSize = True
        Me.chkMessage3.Location = New System.Drawing.Point(173, 223)
        Me.chkMessage3.Name = "chkMessage3"
        Me.chkMessage3.Size = New System.Drawing.Size(85, 17)
        Me.chkMessage3.TabIndex = 11
        Me.chkMessage3.TabStop = False
        Me.chkMessage3.Text = "Message #3"
        Me.chkMessage3.UseVisualStyleBackColor = True
        '
        'btnCheckboxes
        '
        Me.btnCheckboxes.Location = New System.Drawing.Point(171, 252)
        Me.btnCheckboxes.Name = "btnCheckboxes"
        Me.btnCheckboxes.Size = New System.Drawing.Size(75, 23)
        Me.btnCheckboxes.TabIndex = 2
        Me.btnCheckboxes.Text = "Button 'B'"
        Me.btnCheckboxes.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(85, 301)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear All"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblNum1
        '
        Me.lblNum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum1.Location = New System.Drawing.Point(325, 172)
        Me.lblNum1.Name = "lblNum1"
        Me.lblNum1.Size = New System.Drawing.Size(24, 35)
        Me.lblNum1.TabIndex = 14
        Me.lblNum1.Text = "1"
        '
        'lblNum3
        '
        Me.lblNum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum3.Location = New System.Drawing.Point(325, 216)
        Me.lblNum3.Name = "lblNum3"
        Me.lblNum3.Size = New System.Drawing.Size(24, 35)
        Me.lblNum3.TabIndex = 15
        Me.lblNum3.Text = "3"
        '
        'lblMessagesTitle
        '
        Me.lblMessagesTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessagesTitle.Location = New System.Drawing.Point(13, 81)
        Me.lblMessagesTitle.Name = "lblMessagesTitle"
        Me.lblMessagesTitle.Size = New System.Drawing.Size(118, 35)
        Me.lblMessagesTitle.TabIndex = 16
        Me.lblMessagesTitle.Text = "Messages:"
        '
        'frmMessageProgram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(412, 346)
        Me.Controls.Add(Me.lblMessagesTitle)
        Me.Controls.Add(Me.lblNum3)
        Me.Controls.Add(Me.lblNum1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCheckboxes)
        Me.Controls.Add(Me.chkMessage3)
        Me.Controls.Add(Me.chkMessage2)
        Me.Controls.Add(Me.chkMessage1)
        Me.Controls.Add(Me.btnScrollbar)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.vsbMessages)
        Me.Controls.Add(Me.btnRadioButtons)
        Me.Controls.Add(Me.rdoMessage3)
        Me.Controls.Add(Me.rdoMessage2)
        Me.Controls.Add(Me.rdoMessage1)
        Me.Controls.Add(Me.lblMessages)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMessageProgram"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Robin's Awesome Message Program"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblMessages As System.Windows.Forms.Label
    Friend WithEvents rdoMessage1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMessage2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMessage3 As System.Windows.Forms.RadioButton
    Friend WithEvents btnRadioButtons As System.Windows.Forms.Button
    Friend WithEvents vsbMessages As System.Windows.Forms.VScrollBar
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnScrollbar As System.Windows.Forms.Button
    Friend WithEvents chkMessage1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMessage2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMessage3 As System.Windows.Forms.CheckBox
    Friend WithEvents btnCheckboxes As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblNum1 As System.Windows.Forms.Label
    Friend WithEvents lblNum3 As System.Windows.Forms.Label
    Friend WithEvents lblMessagesTitle As System.Windows.Forms.Label

End Class
