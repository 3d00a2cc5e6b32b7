' Setup is shared state: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Works a real SetupDialogForm as a user would and checks what its own code wrote into Setup.
''' </summary>
Public Class SetupDialogFormTests

    ' Shows the dialog, so that its Load handler runs.
    Private Shared Function Open() As SetupDialogForm
        Dim dialog As New SetupDialogForm
        dialog.Show()
        Return dialog
    End Function

    <Fact>
    Public Sub OpeningFillsTheDefaults()
        ' Nothing stored yet: the port is still 0.
        Setup.port_Addr = 0
        Setup.backlash = False
        Using dialog = Open()
            Assert.True(dialog.btn378.Checked)
            Assert.Equal("1000", dialog.txtMaxIncrement.Text)
            Assert.Equal("1000", dialog.txtMaxStep.Text)
            Assert.Equal("1.5", dialog.txtStepSize.Text)
            Assert.Equal("10000", dialog.txtMaxPosition.Text)
            Assert.Equal("10", dialog.txtSpeed.Text)
            Assert.Equal(10, dialog.HScroll1.Value)
            Assert.False(dialog.txtBackAmount.Enabled)
            Assert.Equal(888, Setup.port_Addr)
            Assert.Equal(1000, Setup.maxInc)
            Assert.Equal(1.5, Setup.step_Size)
            Assert.Equal(10, Setup.stepSleep)
            dialog.btn278.Checked = True
            dialog.txtMaxIncrement.Text = "250"
            dialog.chkBacklash.Checked = True
            dialog.txtBackAmount.Text = "30"
            dialog.OK_Button.PerformClick()
        End Using
        ' Settings accepted before are kept when the dialog opens again.
        Using dialog = Open()
            Assert.True(dialog.btn278.Checked)
            Assert.Equal("250", dialog.txtMaxIncrement.Text)
            Assert.Equal("30", dialog.txtBackAmount.Text)
            Assert.Equal(632, Setup.port_Addr)
            Assert.Equal(250, Setup.maxInc)
            Assert.Equal(30, Setup.backlashVal)
        End Using
    End Sub

    <Fact>
    Public Sub PortChoiceSetsTheAddress()
        Using dialog = Open()
            dialog.btn278.Checked = True
            Assert.Equal(632, Setup.port_Addr)
            dialog.btn3bc.Checked = True
            Assert.Equal(956, Setup.port_Addr)
            dialog.btn378.Checked = True
            Assert.Equal(888, Setup.port_Addr)
        End Using
    End Sub

    <Fact>
    Public Sub BacklashTickEnablesTheAmount()
        Setup.backlash = False
        Using dialog = Open()
            dialog.txtBackAmount.Text = "25"
            Setup.backlashVal = 99
            dialog.chkBacklash.Checked = True
            Assert.True(dialog.txtBackAmount.Enabled)
            Assert.True(Setup.backlash)
            Assert.Equal(25, Setup.backlashVal)
            dialog.txtBackAmount.Text = "30"
            Assert.Equal(30, Setup.backlashVal)
            dialog.chkBacklash.Checked = False
            Assert.False(dialog.txtBackAmount.Enabled)
            Assert.False(Setup.backlash)
            ' A cleared amount keeps the last number, also when backlash is ticked again.
            dialog.txtBackAmount.Text = ""
            dialog.chkBacklash.Checked = True
            Assert.Equal(30, Setup.backlashVal)
        End Using
    End Sub

    <Fact>
    Public Sub ScrollSetsTheSpeed()
        Using dialog = Open()
            dialog.HScroll1.Value = 120
            ' A user's scroll ends with the Scroll event, raised after the value has moved.
            GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(dialog.HScroll1, New Object() {New ScrollEventArgs(ScrollEventType.EndScroll, 120)})
            Assert.Equal(120, Setup.stepSleep)
            Assert.Equal("120", dialog.txtSpeed.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FocusSettingsAreWritten()
        Using dialog = Open()
            dialog.txtMaxIncrement.Text = "250"
            dialog.txtMaxStep.Text = "800"
            dialog.txtStepSize.Text = "0.25"
            dialog.txtMaxPosition.Text = "5000"
            Assert.Equal(250, Setup.maxInc)
            Assert.Equal(800, Setup.maximumStep)
            Assert.Equal(0.25, Setup.step_Size)
            Assert.Equal(5000, Setup.maxPos)
            ' A cleared box keeps the last number.
            dialog.txtStepSize.Text = ""
            Assert.Equal(0.25, Setup.step_Size)
        End Using
    End Sub

    <Fact>
    Public Sub OkAndCancelCloseWithTheirResult()
        Dim dialog = Open()
        dialog.OK_Button.PerformClick()
        Assert.Equal(DialogResult.OK, dialog.DialogResult)
        Assert.True(dialog.IsDisposed)
        dialog = Open()
        dialog.Cancel_Button.PerformClick()
        Assert.Equal(DialogResult.Cancel, dialog.DialogResult)
        Assert.True(dialog.IsDisposed)
    End Sub
End Class
