<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIMxMAnaChannel
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents controls can be bound to handlers with Handles clauses, and assigning a
    ''' new control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents lblChannelType As System.Windows.Forms.Label
    Friend WithEvents lblEU As System.Windows.Forms.Label
    Friend WithEvents cboMathMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblRectType As System.Windows.Forms.Label
    Friend WithEvents cboRectifyingType As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkInvertProbeDirection As System.Windows.Forms.CheckBox
    Friend WithEvents lblAlertHysteresisUnit As System.Windows.Forms.Label
    Friend WithEvents lblDangerHysteresisUnit As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblCrossOverVal As System.Windows.Forms.Label
    Friend WithEvents txtCrossOver As System.Windows.Forms.TextBox
    Friend WithEvents lblCrossOver As System.Windows.Forms.Label
    Friend WithEvents GrpTargetPositiveDirection As System.Windows.Forms.GroupBox
    Friend WithEvents rbInactive As System.Windows.Forms.RadioButton
    Friend WithEvents rbActive As System.Windows.Forms.RadioButton
    Friend WithEvents lblSensitivityUnit As System.Windows.Forms.Label

    Private m_Channel As IMxMAnaProtChannel
    ''' <summary>
    ''' A Byte holds the stored channel number, so it is limited to 0 through 255, unlike
    ''' iCoChannelNo, which is an Integer.
    ''' </summary>
    Private m_ChNo As Byte
    Private iCoChannelNo As Integer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when this runs from the finalizer, where other managed objects
            ' may already be finalized, so the container is disposed only on an explicit Dispose
            ' call and only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base Form still releases its own resources even if disposing
            ' the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
