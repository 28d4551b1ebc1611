<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.lblLicense = New DevExpress.XtraEditors.LabelControl()
        Me.cmdLogView = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSettingServers = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdRegister = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblLicense
        '
        Me.lblLicense.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicense.Appearance.Options.UseFont = True
        Me.lblLicense.Location = New System.Drawing.Point(12, 12)
        Me.lblLicense.Name = "lblLicense"
        Me.lblLicense.Size = New System.Drawing.Size(200, 16)
        Me.lblLicense.TabIndex = 0
        '
        'cmdLogView
        '
        Me.cmdLogView.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.cmdLogView.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdLogView.Appearance.Options.UseBackColor = True
        Me.cmdLogView.Appearance.Options.UseForeColor = True
        Me.cmdLogView.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdLogView.Location = New System.Drawing.Point(12, 40)
        Me.cmdLogView.Name = "cmdLogView"
        Me.cmdLogView.Size = New System.Drawing.Size(200, 24)
        Me.cmdLogView.TabIndex = 1
        Me.cmdLogView.Text = "Failure Log..."
        '
        'cmdSettingServers
        '
        Me.cmdSettingServers.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.cmdSettingServers.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdSettingServers.Appearance.Options.UseBackColor = True
        Me.cmdSettingServers.Appearance.Options.UseForeColor = True
        Me.cmdSettingServers.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdSettingServers.Location = New System.Drawing.Point(12, 70)
        Me.cmdSettingServers.Name = "cmdSettingServers"
        Me.cmdSettingServers.Size = New System.Drawing.Size(200, 24)
        Me.cmdSettingServers.TabIndex = 2
        Me.cmdSettingServers.Text = "Target Servers..."
        '
        'cmdRegister
        '
        Me.cmdRegister.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.cmdRegister.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdRegister.Appearance.Options.UseBackColor = True
        Me.cmdRegister.Appearance.Options.UseForeColor = True
        Me.cmdRegister.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdRegister.Location = New System.Drawing.Point(12, 100)
        Me.cmdRegister.Name = "cmdRegister"
        Me.cmdRegister.Size = New System.Drawing.Size(200, 24)
        Me.cmdRegister.TabIndex = 3
        Me.cmdRegister.Text = "Registration..."
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(224, 136)
        Me.Controls.Add(Me.cmdRegister)
        Me.Controls.Add(Me.cmdSettingServers)
        Me.Controls.Add(Me.cmdLogView)
        Me.Controls.Add(Me.lblLicense)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "EltaVex"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblLicense As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdLogView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSettingServers As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRegister As DevExpress.XtraEditors.SimpleButton
End Class
