''' <summary>
''' Dialog that edits shared settings held on Setup: a parallel-port choice, step and position
''' limits, a step delay and a backlash flag with its amount. Load fills defaults on first use and
''' copies Setup into the controls, and from then on each control's event writes straight back into
''' Setup. The values therefore change as the user edits, before OK or Cancel is pressed.
''' Cancel_Button only sets the result and closes; it restores nothing itself.
''' </summary>
<Global.System.Runtime.InteropServices.ComVisible(False)> _
Public Class SetupDialogForm

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ShowAscomWebPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox1.DoubleClick
        ' Click on ASCOM logo to show the ASCOM web page in the default browser
        Try
            ' Opens the address through the shell, so the system's default browser handles it.
            System.Diagnostics.Process.Start("http://ascom-standards.org/")
        Catch noBrowser As System.ComponentModel.Win32Exception
            ' A Win32Exception with this one error code shows its message, while other Win32
            ' errors are silently dropped; any other exception is reported by the second Catch.
            If noBrowser.ErrorCode = -2147467259 Then
                MessageBox.Show(noBrowser.Message)
            End If
        Catch other As System.Exception
            MessageBox.Show(other.Message)
        End Try
    End Sub

    Private Sub SetupDialogForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The defaults are set only while no port is stored (port_Addr starts at 0), so the Setup
        ' values chosen before are kept. 888, 632 and 956 are the decimal forms of the 378, 278 and
        ' 3BC port choices; checking a port button writes its port back into Setup.
        If Setup.port_Addr = 0 Then
            Setup.port_Addr = 888
            Setup.maxInc = 1000
            Setup.maximumStep = 1000
            Setup.step_Size = 1.5
            Setup.maxPos = 10000
            Setup.stepSleep = 10
        End If
        ' Setting Checked and Text here raises the CheckedChanged and TextChanged handlers below,
        ' which write the same values back into Setup.
        btn378.Checked = (Setup.port_Addr = 888)
        btn278.Checked = (Setup.port_Addr = 632)
        btn3bc.Checked = (Setup.port_Addr = 956)
        txtMaxIncrement.Text = Setup.maxInc
        txtMaxStep.Text = Setup.maximumStep
        txtStepSize.Text = Setup.step_Size
        txtMaxPosition.Text = Setup.maxPos
        ' Value must lie within the scroll bar's Minimum and Maximum, or the assignment throws
        ' ArgumentOutOfRangeException. Assigning Value from code does not raise Scroll.
        HScroll1.Value = Setup.stepSleep
        txtSpeed.Text = Setup.stepSleep
        txtBackAmount.Text = Setup.backlashVal
        ' The amount box and chkBacklash follow the stored flag.
        If Setup.backlash = False Then txtBackAmount.Enabled = False Else txtBackAmount.Enabled = True
        chkBacklash.Checked = Setup.backlash
    End Sub

    Private Sub btn378_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn378.CheckedChanged
        Setup.port_Addr = 888
    End Sub

    Private Sub btn278_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn278.CheckedChanged
        Setup.port_Addr = 632
    End Sub

    Private Sub btn3bc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3bc.CheckedChanged
        Setup.port_Addr = 956
    End Sub
    Private Sub chkBacklash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBacklash.CheckedChanged
        If chkBacklash.Checked = True Then
            txtBackAmount.Enabled = True
            Setup.backlash = True
            ' Re-reads the box on enabling, so the stored amount matches what is shown even if the
            ' text was edited while the box was disabled.
            If IsNumeric(txtBackAmount.Text) Then Setup.backlashVal = txtBackAmount.Text
        Else
            txtBackAmount.Enabled = False
            Setup.backlash = False
        End If

    End Sub
    Private Sub txtBackAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackAmount.TextChanged
        ' Non-numeric text is ignored, so Setup keeps the last numeric value: typing "12" then
        ' "12a" leaves 12 stored. The same rule holds for the other text boxes below.
        If IsNumeric(txtBackAmount.Text) Then Setup.backlashVal = txtBackAmount.Text
    End Sub


    Private Sub HScroll1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll
        ' Handles Scroll rather than ValueChanged, so only user movement of the bar updates
        ' stepSleep and the speed box.
        Setup.stepSleep = HScroll1.Value
        txtSpeed.Text = HScroll1.Value
    End Sub

    Private Sub txtMaxIncrement_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxIncrement.TextChanged
        If IsNumeric(txtMaxIncrement.Text) Then Setup.maxInc = txtMaxIncrement.Text
    End Sub

    Private Sub txtMaxStep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxStep.TextChanged
        If IsNumeric(txtMaxStep.Text) Then Setup.maximumStep = txtMaxStep.Text
    End Sub

    Private Sub txtStepSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStepSize.TextChanged
        If IsNumeric(txtStepSize.Text) Then Setup.step_Size = txtStepSize.Text
    End Sub

    Private Sub txtMaxPosition_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxPosition.TextChanged
        If IsNumeric(txtMaxPosition.Text) Then Setup.maxPos = txtMaxPosition.Text
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub
End Class
