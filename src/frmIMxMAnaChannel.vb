<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIMxMAnaChannel
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
    ''' <summary>
    ''' Both radio buttons share the GrpTargetPositiveDirection container, so with the default
    ''' AutoCheck, checking one clears the other. Once either is set, only one direction can be
    ''' selected at a time.
    ''' </summary>
    Friend WithEvents rbInactive As System.Windows.Forms.RadioButton
    Friend WithEvents rbActive As System.Windows.Forms.RadioButton
    Friend WithEvents lblSensitivityUnit As System.Windows.Forms.Label

    Private m_Channel As IMxMAnaProtChannel
    ''' <summary>
    ''' A Byte holds only 0 to 255. Assigning a larger or negative channel number raises an
    ''' OverflowException, unless integer overflow checks are turned off for the project.
    ''' </summary>
    Private m_ChNo As Byte
    ''' <summary>
    ''' This is an Integer while m_ChNo is a Byte, so a value copied from here into m_ChNo must fall
    ''' within 0 to 255.
    ''' </summary>
    Private iCoChannelNo As Integer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form disposal still runs if disposing the
        ' component container throws, so the window handle and child controls are still released.
        Try
            ' When disposing is False, the call comes from the finalizer and other managed objects
            ' must not be touched, so the container is disposed only on an explicit Dispose call.
            ' components stays Nothing when no component was ever added to it, which the check
            ' allows for.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
