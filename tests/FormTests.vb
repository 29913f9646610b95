<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test shows the dialog as the larger program does and works it through its controls.
''' </summary>
Public Class frmIMxMTests

    <Fact>
    Public Sub ShowsItsEightTabsAndTheArtFromItsResources()
        ' Show is needed because Focus has no effect on controls that are not visible, and the
        ' later tests rely on focus changes.
        Using frm As New frmIMxM()
            frm.Show()
            Dim tabTexts = frm.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(tab) tab.Text)
            Assert.Equal({"General", "Analogue channels", "Digital channels", "Relays", "Modbus", "Power", "Temp", "Output"}, tabTexts)
            For Each pic In {frm.picCPUIOSelected, frm.picRelaySelected, frm.picCPUIO1, frm.picCPUIO2, frm.picCPUIO3,
                             frm.picCPUIO4, frm.picRelay1, frm.Picrelay2, frm.picRelay3, frm.picIMxM}
                ' Every picture box on the window is expected to carry a one-by-one pixel image
                ' from the resources.
                Assert.Equal(New System.Drawing.Size(1, 1), pic.Image.Size)
            Next
            Assert.Equal(New System.Drawing.Size(16, 16), frm.Icon.Size)
            ' The centre pixel of the window icon must be fully transparent, which checks that the
            ' icon's alpha survives loading.
            Assert.Equal(0, frm.Icon.ToBitmap().GetPixel(8, 8).A)
        End Using
    End Sub

    <Fact>
    Public Sub UserInformationBoxesStandBesideTheirLabels()
        Using frm As New frmIMxM()
            frm.Show()
            ' Picks the label whose top lies within one box height of the box's top; Single fails
            ' the test if no label or more than one label matches.
            Dim labelBeside = Function(box As TextBox) frm.grpVersion.Controls.OfType(Of Label)().
                Single(Function(lbl) Math.Abs(lbl.Top - box.Top) < box.Height).Text
            Assert.Equal("Configuration Version:", labelBeside(frm.txtCustConfigVersion))
            Assert.Equal("Configuration Label:", labelBeside(frm.txtProjectString))
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheWindow()
        ' There is no Using block because closing a window opened with Show disposes it, and
        ' IsDisposed then proves the close happened.
        Dim frm As New frmIMxM()
        frm.Show()
        frm.cmdClose.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    ''' <summary>Moves the focus out of grpSlotID and back in, which raises its Enter event.</summary>
    Private Shared Function SlotsOnEnter(frm As frmIMxM) As String()
        ' Focus goes to a control outside grpSlotID first so that focusing cboSlotID counts as
        ' entering the group again.
        frm.chkSlot1IO.Focus()
        frm.cboSlotID.Focus()
        Return frm.cboSlotID.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub SlotListHoldsTheTickedIOBoardsAndKeepsTheChosenOne()
        Using frm As New frmIMxM()
            frm.Show()
            ' With no IO slot ticked, the list is empty.
            Assert.Empty(SlotsOnEnter(frm))
            frm.chkSlot1IO.Checked = True
            frm.chkSlot3IO.Checked = True
            Assert.Equal({"Slot 1", "Slot 3"}, SlotsOnEnter(frm))
            frm.cboSlotID.SelectedItem = "Slot 3"
            frm.chkSlot4IO.Checked = True
            Assert.Equal({"Slot 1", "Slot 3", "Slot 4"}, SlotsOnEnter(frm))
            ' A chosen slot that is still ticked stays selected after the list is rebuilt.
            Assert.Equal("Slot 3", frm.cboSlotID.SelectedItem)
            frm.chkSlot3IO.Checked = False
            Assert.Equal({"Slot 1", "Slot 4"}, SlotsOnEnter(frm))
            ' Unticking the chosen slot removes it, so nothing is left selected.
            Assert.Equal(-1, frm.cboSlotID.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub DigitalChannelsSelectTheFirstRowOnlyWhenNoneIsSelected()
        Using frm As New frmIMxM()
            frm.Show()
            ' The tab must be shown so that the list view is visible and can take focus.
            frm.TabControl1.SelectedTab = frm.tabDigitalChannels
            frm.lstDigChannels.Focus()
            frm.lstDigChannels.Items.AddRange({New ListViewItem("1"), New ListViewItem("2")})
            frm.cmdClose.Focus()
            frm.lstDigChannels.Focus()
            ' Rows added while the list already had focus are only handled on the next entry,
            ' which selects row 0.
            Assert.Equal({0}, frm.lstDigChannels.SelectedIndices.Cast(Of Integer)())
            frm.lstDigChannels.Items(0).Selected = False
            frm.lstDigChannels.Items(1).Selected = True
            frm.cmdClose.Focus()
            frm.lstDigChannels.Focus()
            ' An existing selection of row 1 is kept rather than reset to the first row.
            Assert.Equal({1}, frm.lstDigChannels.SelectedIndices.Cast(Of Integer)())
        End Using
    End Sub

End Class

Public Class frmIMxMAnaChannelTests

    <Fact>
    Public Sub OKAcceptsAndCancelCancels()
        ' Each pass uses a fresh dialog, so one button's result cannot carry over to the other.
        For Each result In {DialogResult.OK, DialogResult.Cancel}
            Using frm As New frmIMxMAnaChannel()
                frm.Show()
                If result = DialogResult.OK Then frm.cmdOK.PerformClick() Else frm.cmdCancel.PerformClick()
                Assert.Equal(result, frm.DialogResult)
            End Using
        Next
    End Sub

End Class
