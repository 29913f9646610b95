<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIMxM
    Inherits System.Windows.Forms.Form

#Region "Form Controls"

    ''' <summary>
    ''' Declaring each control WithEvents lets methods attach to its events with a Handles clause,
    ''' as cmdClose_Click, grpSlotID_Enter and grpDigChannels_Enter do below for cmdClose, grpSlotID
    ''' and grpDigChannels.
    ''' </summary>
    Friend WithEvents txtTempAlertLeaveTime As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTempAlertEnterTime As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTempHysteresis As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTempHighLevel As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTempLowLevel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tabOut As System.Windows.Forms.TabPage
    Friend WithEvents cboDisplay2Channel As System.Windows.Forms.ComboBox
    Friend WithEvents cboDisplay1Channel As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboBNCDefaultDigCh As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboBNC2DefAnaChannel As System.Windows.Forms.ComboBox
    Friend WithEvents cboBNC1DefAnaChannel As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl16VAHighLevelmV As System.Windows.Forms.Label
    Friend WithEvents lbl16VALowLevelmV As System.Windows.Forms.Label
    Friend WithEvents lbl16VAAlarmEnterUnit As System.Windows.Forms.Label
    Friend WithEvents lbl16VAAlarmLeaveTimeUnit As System.Windows.Forms.Label
    Friend WithEvents txt16VAAlertLeaveTime As System.Windows.Forms.TextBox
    Friend WithEvents lbl16VAAlarmLeaveTime As System.Windows.Forms.Label
    Friend WithEvents txt16VAAlertEnter As System.Windows.Forms.TextBox
    Friend WithEvents lbl16VAAlarmEnter As System.Windows.Forms.Label
    Friend WithEvents txt16VAHysteresisLevel As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txt16VAHighLevel As System.Windows.Forms.TextBox
    Friend WithEvents lbl16VAHighLevel As System.Windows.Forms.Label
    Friend WithEvents txt16VALowLevel As System.Windows.Forms.TextBox
    Friend WithEvents lbl16VALowLevel As System.Windows.Forms.Label
    Friend WithEvents lbl16VBHighLevelmV As System.Windows.Forms.Label
    Friend WithEvents lbl16VBLowLevelmV As System.Windows.Forms.Label
    Friend WithEvents lbl16VBAlarmEnterUnit As System.Windows.Forms.Label
    Friend WithEvents lbl16VBAlarmLeaveTimeUnit As System.Windows.Forms.Label
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grpVersion As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents tabDigitalChannels As System.Windows.Forms.TabPage
    Friend WithEvents grpDigChannels As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDigChEdit As System.Windows.Forms.Button
    ''' <summary>
    ''' grpDigChannels_Enter reads the rows of this list view and selects its first row when the
    ''' group takes focus with no row chosen, so the list has a selection whenever it holds any
    ''' rows.
    ''' </summary>
    Friend WithEvents lstDigChannels As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col2Type As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAnaChEdit As System.Windows.Forms.Button
    Friend WithEvents lstAnaChannels As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents colType As System.Windows.Forms.ColumnHeader
    Friend WithEvents colEU As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpSlotID As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The items are plain strings, copied from the Text of whichever slot IO check boxes are
    ''' ticked. grpSlotID_Enter rebuilds them each time focus enters grpSlotID, so the list reflects
    ''' the ticks at that moment rather than when the form opened.
    ''' </summary>
    Friend WithEvents cboSlotID As System.Windows.Forms.ComboBox
    Friend WithEvents chkPowerAEnable As System.Windows.Forms.CheckBox
    Friend WithEvents chkPowerBEnable As System.Windows.Forms.CheckBox
    Friend WithEvents colAlertLow As System.Windows.Forms.ColumnHeader
    Friend WithEvents colAlertHigh As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDangerLow As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDangerHigh As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPulses As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpSystemLayout As System.Windows.Forms.GroupBox
    Friend WithEvents picCPUIOSelected As System.Windows.Forms.PictureBox
    Friend WithEvents picRelaySelected As System.Windows.Forms.PictureBox
    Friend WithEvents picCPUIO1 As System.Windows.Forms.PictureBox
    Friend WithEvents picCPUIO2 As System.Windows.Forms.PictureBox
    Friend WithEvents picCPUIO3 As System.Windows.Forms.PictureBox
    Friend WithEvents picCPUIO4 As System.Windows.Forms.PictureBox
    Friend WithEvents picRelay1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picrelay2 As System.Windows.Forms.PictureBox
    Friend WithEvents picRelay3 As System.Windows.Forms.PictureBox
    Friend WithEvents picIMxM As System.Windows.Forms.PictureBox
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col2Name As System.Windows.Forms.ColumnHeader
#End Region

    ''' <summary>
    ''' Close raises the form's FormClosing and FormClosed events, so this button goes through the
    ''' same closing path as the title-bar close box.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The configuration can only be for an installed IO board, so the slot list holds the ticked
    ''' IO board slots, in slot order. The chosen slot stays chosen while its board is ticked.
    ''' </summary>
    Private Sub grpSlotID_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpSlotID.Enter
        ' The choice is read before Clear because emptying the items also drops the current
        ' selection, and the earlier choice would otherwise be lost before it could be restored.
        Dim oSelectedSlot As Object = cboSlotID.SelectedItem
        cboSlotID.Items.Clear()
        ' The four check boxes are walked in a fixed array order, slot 1 to slot 4, so the list is
        ' in slot order whatever order the boxes were ticked in. For example, ticking slot 3 and
        ' then slot 1 still lists slot 1's text first. A slot left unticked adds no entry, so with
        ' none ticked the list is empty.
        For Each chkSlot As System.Windows.Forms.CheckBox In New System.Windows.Forms.CheckBox() {chkSlot1IO, chkSlot2IO, chkSlot3IO, chkSlot4IO}
            If chkSlot.Checked Then cboSlotID.Items.Add(chkSlot.Text)
        Next
        ' SelectedItem finds its target by item equality, and the items are strings, so the
        ' earlier choice is matched by its text. Example: slots 1 and 3 are ticked and slot 3 was
        ' chosen, so there are two items and index 1 is selected again. If slot 3 is later
        ' unticked, its text has no matching item in the rebuilt list. If nothing was chosen
        ' before, the saved value is Nothing and no item is selected.
        cboSlotID.SelectedItem = oSelectedSlot
    End Sub

    Private Sub grpDigChannels_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpDigChannels.Enter
        ' Both conditions must hold. Items(0) is read only when at least one row exists, so an
        ' empty list is left untouched. A row the user already selected, even a later one, is kept
        ' rather than moved back to the first row.
        If lstDigChannels.Items.Count > 0 AndAlso lstDigChannels.SelectedItems.Count = 0 Then
            lstDigChannels.Items(0).Selected = True
        End If
    End Sub

End Class
