<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Builder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Builder))
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Group5 = New System.Windows.Forms.GroupBox
        Me.TextHide = New System.Windows.Forms.TextBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Group3 = New System.Windows.Forms.GroupBox
        Me.Button27 = New System.Windows.Forms.Button
        Me.Group4 = New System.Windows.Forms.GroupBox
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Group2 = New System.Windows.Forms.GroupBox
        Me.Group1 = New System.Windows.Forms.GroupBox
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Group5.SuspendLayout()
        Me.Group3.SuspendLayout()
        Me.Group4.SuspendLayout()
        Me.Group2.SuspendLayout()
        Me.Group1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.AcceptsTab = True
        Me.Text1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text1.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1.Location = New System.Drawing.Point(5, 5)
        Me.Text1.MinimumSize = New System.Drawing.Size(450, 605)
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.Size = New System.Drawing.Size(450, 629)
        Me.Text1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label1.Location = New System.Drawing.Point(10, 617)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Auto Batch Creator was made by ExampleDev and SampleCoder from Example Studio"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(7, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Group5
        '
        Me.Group5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group5.BackColor = System.Drawing.Color.Transparent
        Me.Group5.Controls.Add(Me.TextHide)
        Me.Group5.Controls.Add(Me.Button16)
        Me.Group5.Controls.Add(Me.Button14)
        Me.Group5.Controls.Add(Me.Text2)
        Me.Group5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group5.Location = New System.Drawing.Point(467, 548)
        Me.Group5.Name = "Group5"
        Me.Group5.Size = New System.Drawing.Size(245, 85)
        Me.Group5.TabIndex = 5
        Me.Group5.TabStop = False
        Me.Group5.Text = "Enter Text"
        Me.Group5.Visible = False
        '
        'TextHide
        '
        Me.TextHide.Location = New System.Drawing.Point(7, 22)
        Me.TextHide.Name = "TextHide"
        Me.TextHide.Size = New System.Drawing.Size(21, 21)
        Me.TextHide.TabIndex = 12
        Me.TextHide.Visible = False
        '
        'Button16
        '
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Location = New System.Drawing.Point(127, 54)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(110, 23)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = "Cancel"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Location = New System.Drawing.Point(7, 54)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(110, 24)
        Me.Button14.TabIndex = 1
        Me.Button14.Text = "Submit"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Text2
        '
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(7, 19)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(230, 26)
        Me.Text2.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(127, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 25)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Open"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(127, 139)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(110, 24)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "End Loop"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(7, 139)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(110, 24)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Start Loop"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Location = New System.Drawing.Point(7, 50)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(110, 24)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "IP Info"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Location = New System.Drawing.Point(7, 20)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(110, 24)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "Open Website"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.Location = New System.Drawing.Point(127, 20)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(110, 24)
        Me.Button19.TabIndex = 4
        Me.Button19.Text = "View Local Users"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.Location = New System.Drawing.Point(127, 50)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(110, 24)
        Me.Button20.TabIndex = 5
        Me.Button20.Text = "Ping"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(7, 80)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(110, 24)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Open IE"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(127, 80)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(110, 24)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "Open Firefox"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Location = New System.Drawing.Point(7, 19)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(110, 24)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "Open Notepad"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Location = New System.Drawing.Point(127, 19)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(110, 24)
        Me.Button11.TabIndex = 4
        Me.Button11.Text = "Open Cmd Prompt"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Location = New System.Drawing.Point(7, 49)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(110, 24)
        Me.Button21.TabIndex = 5
        Me.Button21.Text = "Shutdown"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.Location = New System.Drawing.Point(127, 49)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(110, 24)
        Me.Button22.TabIndex = 6
        Me.Button22.Text = "Restart"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.Location = New System.Drawing.Point(7, 79)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(110, 24)
        Me.Button23.TabIndex = 7
        Me.Button23.Text = "Log Off"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.Location = New System.Drawing.Point(7, 110)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(230, 24)
        Me.Button25.TabIndex = 8
        Me.Button25.Text = "Network Connections"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Group3
        '
        Me.Group3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group3.BackColor = System.Drawing.Color.Transparent
        Me.Group3.Controls.Add(Me.Button27)
        Me.Group3.Controls.Add(Me.Button23)
        Me.Group3.Controls.Add(Me.Button10)
        Me.Group3.Controls.Add(Me.Button22)
        Me.Group3.Controls.Add(Me.Button11)
        Me.Group3.Controls.Add(Me.Button21)
        Me.Group3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group3.Location = New System.Drawing.Point(467, 339)
        Me.Group3.Name = "Group3"
        Me.Group3.Size = New System.Drawing.Size(245, 111)
        Me.Group3.TabIndex = 6
        Me.Group3.TabStop = False
        Me.Group3.Text = "Computer"
        '
        'Button27
        '
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Location = New System.Drawing.Point(127, 79)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(110, 24)
        Me.Button27.TabIndex = 8
        Me.Button27.Text = "Start Program"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Group4
        '
        Me.Group4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group4.BackColor = System.Drawing.Color.Transparent
        Me.Group4.Controls.Add(Me.Button29)
        Me.Group4.Controls.Add(Me.Button28)
        Me.Group4.Controls.Add(Me.Button1)
        Me.Group4.Controls.Add(Me.Button2)
        Me.Group4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group4.Location = New System.Drawing.Point(467, 458)
        Me.Group4.Name = "Group4"
        Me.Group4.Size = New System.Drawing.Size(245, 81)
        Me.Group4.TabIndex = 10
        Me.Group4.TabStop = False
        Me.Group4.Text = "File"
        '
        'Button29
        '
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.Location = New System.Drawing.Point(127, 48)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(110, 24)
        Me.Button29.TabIndex = 6
        Me.Button29.Text = "Clear"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.Location = New System.Drawing.Point(7, 48)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(110, 24)
        Me.Button28.TabIndex = 5
        Me.Button28.Text = "Close"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Group2
        '
        Me.Group2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group2.BackColor = System.Drawing.Color.Transparent
        Me.Group2.Controls.Add(Me.Button25)
        Me.Group2.Controls.Add(Me.Button12)
        Me.Group2.Controls.Add(Me.Button8)
        Me.Group2.Controls.Add(Me.Button20)
        Me.Group2.Controls.Add(Me.Button13)
        Me.Group2.Controls.Add(Me.Button9)
        Me.Group2.Controls.Add(Me.Button19)
        Me.Group2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group2.Location = New System.Drawing.Point(467, 185)
        Me.Group2.Name = "Group2"
        Me.Group2.Size = New System.Drawing.Size(245, 144)
        Me.Group2.TabIndex = 7
        Me.Group2.TabStop = False
        Me.Group2.Text = "Web"
        '
        'Group1
        '
        Me.Group1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group1.BackColor = System.Drawing.Color.Transparent
        Me.Group1.Controls.Add(Me.Button26)
        Me.Group1.Controls.Add(Me.Button6)
        Me.Group1.Controls.Add(Me.Button7)
        Me.Group1.Controls.Add(Me.Button3)
        Me.Group1.Controls.Add(Me.Button24)
        Me.Group1.Controls.Add(Me.Button4)
        Me.Group1.Controls.Add(Me.Button18)
        Me.Group1.Controls.Add(Me.Button5)
        Me.Group1.Controls.Add(Me.Button17)
        Me.Group1.Controls.Add(Me.Button15)
        Me.Group1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group1.Location = New System.Drawing.Point(467, 5)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(245, 172)
        Me.Group1.TabIndex = 8
        Me.Group1.TabStop = False
        Me.Group1.Text = "Main"
        '
        'Button26
        '
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.Location = New System.Drawing.Point(127, 109)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(110, 24)
        Me.Button26.TabIndex = 7
        Me.Button26.Text = "Self Destruct"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(7, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 24)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Hide Commands"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.Location = New System.Drawing.Point(7, 109)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(110, 24)
        Me.Button24.TabIndex = 6
        Me.Button24.Text = "Stop Batch File"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(7, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 24)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Display Text"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Location = New System.Drawing.Point(127, 79)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(110, 24)
        Me.Button18.TabIndex = 5
        Me.Button18.Text = "Clear Screen"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(7, 79)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(110, 24)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Comment"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Location = New System.Drawing.Point(127, 49)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(110, 24)
        Me.Button17.TabIndex = 4
        Me.Button17.Text = "Wait For Key"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Location = New System.Drawing.Point(127, 19)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(110, 24)
        Me.Button15.TabIndex = 3
        Me.Button15.Text = "Set Colors"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.BlueFlames
        Me.PictureBox1.Location = New System.Drawing.Point(441, -179)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(297, 1139)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Batch File (*.bat)|*.bat|All Files (*.*)|*.*"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Batch Files (*.bat)|*.bat|All Files (*.*)|*.*"
        '
        'Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(717, 640)
        Me.Controls.Add(Me.Group4)
        Me.Controls.Add(Me.Group1)
        Me.Controls.Add(Me.Group2)
        Me.Controls.Add(Me.Group3)
        Me.Controls.Add(Me.Group5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(725, 650)
        Me.Name = "Builder"
        Me.Text = "Auto Batch Creator"
        Me.Group5.ResumeLayout(False)
        Me.Group5.PerformLayout()
        Me.Group3.ResumeLayout(False)
        Me.Group4.ResumeLayout(False)
        Me.Group2.ResumeLayout(False)
        Me.Group1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Group5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Group3 As System.Windows.Forms.GroupBox
    Friend WithEvents Group1 As System.Windows.Forms.GroupBox
    Friend WithEvents Group4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Group2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TextHide As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button

End Class
