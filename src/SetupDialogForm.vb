''' <summary>
''' Keeps the dialog out of COM registration.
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
            System.Diagnostics.Process.Start("http://ascom-standards.org/")
        Catch noBrowser As System.ComponentModel.Win32Exception
            ' Other Win32Exception codes are ignored without a message.
            If noBrowser.ErrorCode = -2147467259 Then
                MessageBox.Show(noBrowser.Message)
            End If
        Catch other As System.Exception
            MessageBox.Show(other.Message)
        End Try
    End Sub

    Private Sub SetupDialogForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs on every load, so these defaults replace any earlier Setup values before the fields
        ' are filled. 888, 632 and 956 are the decimal forms of the 378, 278 and 3BC port choices.
        Setup.port_Addr = 888
        Setup.maxInc = 1000
        Setup.maximumStep = 1000
        Setup.step_Size = 1.5
        Setup.maxPos = 10000
        Setup.stepSleep = 10
        ' Setting each Text raises its TextChanged handler, which writes the same value back into
        ' Setup.
        txtMaxIncrement.Text = CInt(Setup.maxInc)
        txtMaxStep.Text = Setup.maximumStep
        txtStepSize.Text = Setup.step_Size
        txtMaxPosition.Text = Setup.maxPos
        ' The value must stay within the scroll bar's 10 to 250 range, or the assignment throws.
        HScroll1.Value = Setup.stepSleep
        txtSpeed.Text = Setup.stepSleep
        ' Only the amount box follows the stored flag; chkBacklash itself starts unchecked.
        If Setup.backlash = False Then txtBackAmount.Enabled = False Else txtBackAmount.Enabled = True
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
            ' Copies the current amount so enabling takes effect without editing the box.
            Setup.backlashVal = txtBackAmount.Text
        Else
            txtBackAmount.Enabled = False
            Setup.backlash = False
        End If

    End Sub
    Private Sub txtBackAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackAmount.TextChanged
        Setup.backlashVal = txtBackAmount.Text
    End Sub


    Private Sub HScroll1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll
        ' With LargeChange 1, scrolling reaches 250 - 1 + 1 = 250, so stepSleep stays between 10
        ' and 250.
        Setup.stepSleep = HScroll1.Value
        txtSpeed.Text = HScroll1.Value
    End Sub

    Private Sub txtMaxIncrement_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxIncrement.TextChanged
        Setup.maxInc = txtMaxIncrement.Text
    End Sub

    Private Sub txtMaxStep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxStep.TextChanged
        Setup.maximumStep = txtMaxStep.Text
    End Sub

    Private Sub txtStepSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStepSize.TextChanged
        Setup.step_Size = txtStepSize.Text
    End Sub

    Private Sub txtMaxPosition_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxPosition.TextChanged
        Setup.maxPos = txtMaxPosition.Text
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub
End Class
