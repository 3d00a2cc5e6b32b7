<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupDialogForm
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.txtMaxPosition = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtStepSize = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtMaxStep = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btn3bc = New System.Windows.Forms.RadioButton
        Me.btn278 = New System.Windows.Forms.RadioButton
        Me.btn378 = New System.Windows.Forms.RadioButton
        Me.txtMaxIncrement = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtSpeed = New System.Windows.Forms.TextBox
        Me.HScroll1 = New System.Windows.Forms.HScrollBar
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.txtBackAmount = New System.Windows.Forms.TextBox
        Me.chkBacklash = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdTest = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.lblDriv = New System.Windows.Forms.Label
        Me.lblWeb = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(218, 256)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(299, 256)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.ASCOM
        Me.PictureBox1.Location = New System.Drawing.Point(307, 301)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(157, 88)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Port Selecter"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(3, 62)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(145, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3BC - LPT1 on some PCs"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(3, 39)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(121, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "278 - Normally LPT2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(3, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(121, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "378 - Normally LPT1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'txtMaxPosition
        '
        Me.txtMaxPosition.Location = New System.Drawing.Point(95, 94)
        Me.txtMaxPosition.Name = "txtMaxPosition"
        Me.txtMaxPosition.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxPosition.TabIndex = 39
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "MaxPosition"
        '
        'txtStepSize
        '
        Me.txtStepSize.Location = New System.Drawing.Point(95, 68)
        Me.txtStepSize.Name = "txtStepSize"
        Me.txtStepSize.Size = New System.Drawing.Size(100, 20)
        Me.txtStepSize.TabIndex = 37
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "StepSize"
        '
        'txtMaxStep
        '
        Me.txtMaxStep.Location = New System.Drawing.Point(94, 42)
        Me.txtMaxStep.Name = "txtMaxStep"
        Me.txtMaxStep.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxStep.TabIndex = 35
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "MaxStep"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn3bc)
        Me.GroupBox2.Controls.Add(Me.btn278)
        Me.GroupBox2.Controls.Add(Me.btn378)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(157, 88)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Port Selecter"
        '
        'btn3bc
        '
        Me.btn3bc.AutoSize = True
        Me.btn3bc.Location = New System.Drawing.Point(3, 62)
        Me.btn3bc.Name = "btn3bc"
        Me.btn3bc.Size = New System.Drawing.Size(145, 17)
        Me.btn3bc.TabIndex = 2
        Me.btn3bc.Text = "3BC - LPT1 on some PCs"
        Me.btn3bc.UseVisualStyleBackColor = True
        '
        'btn278
        '
        Me.btn278.AutoSize = True
        Me.btn278.Location = New System.Drawing.Point(3, 39)
        Me.btn278.Name = "btn278"
        Me.btn278.Size = New System.Drawing.Size(121, 17)
        Me.btn278.TabIndex = 1
        Me.btn278.Text = "278 - Normally LPT2"
        Me.btn278.UseVisualStyleBackColor = True
        '
        'btn378
        '
        Me.btn378.AutoSize = True
        Me.btn378.Location = New System.Drawing.Point(3, 16)
        Me.btn378.Name = "btn378"
        Me.btn378.Size = New System.Drawing.Size(121, 17)
        Me.btn378.TabIndex = 0
        Me.btn378.TabStop = True
        Me.btn378.Text = "378 - Normally LPT1"
        Me.btn378.UseVisualStyleBackColor = True
        '
        'txtMaxIncrement
        '
        Me.txtMaxIncrement.Location = New System.Drawing.Point(95, 16)
        Me.txtMaxIncrement.Name = "txtMaxIncrement"
        Me.txtMaxIncrement.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxIncrement.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "MaxIncrement"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtMaxPosition)
        Me.GroupBox3.Controls.Add(Me.txtMaxIncrement)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtStepSize)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtMaxStep)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 106)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 173)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Focus Settings"
        '
        'txtSpeed
        '
        Me.txtSpeed.AcceptsReturn = True
        Me.txtSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpeed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpeed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpeed.Location = New System.Drawing.Point(274, 154)
        Me.txtSpeed.MaxLength = 0
        Me.txtSpeed.Name = "txtSpeed"
        Me.txtSpeed.ReadOnly = True
        Me.txtSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpeed.Size = New System.Drawing.Size(41, 20)
        Me.txtSpeed.TabIndex = 43
        '
        'HScroll1
        '
        Me.HScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.LargeChange = 1
        Me.HScroll1.Location = New System.Drawing.Point(226, 130)
        Me.HScroll1.Maximum = 250
        Me.HScroll1.Minimum = 10
        Me.HScroll1.Name = "HScroll1"
        Me.HScroll1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScroll1.Size = New System.Drawing.Size(129, 17)
        Me.HScroll1.TabIndex = 41
        Me.HScroll1.TabStop = True
        Me.HScroll1.Value = 10
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(218, 106)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(145, 73)
        Me.Frame4.TabIndex = 42
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Stepper Speed"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.txtBackAmount)
        Me.Frame2.Controls.Add(Me.chkBacklash)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(182, 12)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(181, 87)
        Me.Frame2.TabIndex = 44
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Backlash Settings"
        '
        'txtBackAmount
        '
        Me.txtBackAmount.AcceptsReturn = True
        Me.txtBackAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtBackAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBackAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBackAmount.Location = New System.Drawing.Point(36, 48)
        Me.txtBackAmount.MaxLength = 0
        Me.txtBackAmount.Name = "txtBackAmount"
        Me.txtBackAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBackAmount.Size = New System.Drawing.Size(33, 20)
        Me.txtBackAmount.TabIndex = 18
        '
        'chkBacklash
        '
        Me.chkBacklash.BackColor = System.Drawing.SystemColors.Control
        Me.chkBacklash.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBacklash.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBacklash.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBacklash.Location = New System.Drawing.Point(8, 16)
        Me.chkBacklash.Name = "chkBacklash"
        Me.chkBacklash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBacklash.Size = New System.Drawing.Size(170, 33)
        Me.chkBacklash.TabIndex = 17
        Me.chkBacklash.Text = "Enable Backlash Correction"
        Me.chkBacklash.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(89, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Amount (Steps)"
        '
        'cmdTest
        '
        Me.cmdTest.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTest.Location = New System.Drawing.Point(253, 190)
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTest.Size = New System.Drawing.Size(81, 41)
        Me.cmdTest.TabIndex = 45
        Me.cmdTest.Text = "&Test Connection"
        Me.cmdTest.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.lblDriv)
        Me.Frame1.Controls.Add(Me.lblWeb)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(12, 285)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(217, 73)
        Me.Frame1.TabIndex = 46
        Me.Frame1.TabStop = False
        '
        'lblDriv
        '
        Me.lblDriv.BackColor = System.Drawing.SystemColors.Control
        Me.lblDriv.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDriv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDriv.Location = New System.Drawing.Point(8, 48)
        Me.lblDriv.Name = "lblDriv"
        Me.lblDriv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDriv.Size = New System.Drawing.Size(201, 17)
        Me.lblDriv.TabIndex = 15
        '
        'lblWeb
        '
        Me.lblWeb.BackColor = System.Drawing.SystemColors.Control
        Me.lblWeb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeb.ForeColor = System.Drawing.Color.Blue
        Me.lblWeb.Location = New System.Drawing.Point(8, 32)
        Me.lblWeb.Name = "lblWeb"
        Me.lblWeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWeb.Size = New System.Drawing.Size(152, 16)
        Me.lblWeb.TabIndex = 14
        Me.lblWeb.Text = "http://www.fennorio.com"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "© 2009 Matt Valneza"
        '
        'SetupDialogForm
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(378, 371)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.cmdTest)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.txtSpeed)
        Me.Controls.Add(Me.HScroll1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetupDialogForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parallel_Stepper_Focuser Setup"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtMaxPosition As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtStepSize As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMaxStep As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn3bc As System.Windows.Forms.RadioButton
    Friend WithEvents btn278 As System.Windows.Forms.RadioButton
    Friend WithEvents btn378 As System.Windows.Forms.RadioButton
    Friend WithEvents txtMaxIncrement As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents HScroll1 As System.Windows.Forms.HScrollBar
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents txtBackAmount As System.Windows.Forms.TextBox
    Public WithEvents chkBacklash As System.Windows.Forms.CheckBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents cmdTest As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents lblDriv As System.Windows.Forms.Label
    Public WithEvents lblWeb As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtSpeed As System.Windows.Forms.TextBox

End Class
