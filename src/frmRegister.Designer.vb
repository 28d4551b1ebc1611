<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmRegister
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegister))
        txtLicenseKey = New TextBox()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label6 = New Label()
        cmdPurchase = New DevExpress.XtraEditors.SimpleButton()
        cmdActivate = New DevExpress.XtraEditors.SimpleButton()
        Label7 = New Label()
        SuspendLayout()
        ' 
        ' txtLicenseKey
        ' 
        txtLicenseKey.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtLicenseKey.Location = New Point(16, 218)
        txtLicenseKey.Name = "txtLicenseKey"
        txtLicenseKey.Size = New Size(251, 23)
        txtLicenseKey.TabIndex = 2
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(13, 199)
        Label1.Name = "Label1"
        Label1.Size = New Size(79, 16)
        Label1.TabIndex = 3
        Label1.Text = "License Key:"
        ' 
        ' Label2
        ' 
        Label2.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(12, 159)
        Label2.Name = "Label2"
        Label2.Size = New Size(250, 33)
        Label2.TabIndex = 5
        Label2.Text = "Enter your License Key and click Register to remove Trial limitations"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Font = New Font("Tahoma", 9.75F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(12, 51)
        Label3.Name = "Label3"
        Label3.Size = New Size(125, 16)
        Label3.TabIndex = 6
        Label3.Text = "I Need a License..."
        ' 
        ' Label4
        ' 
        Label4.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(12, 76)
        Label4.Name = "Label4"
        Label4.Size = New Size(239, 37)
        Label4.TabIndex = 7
        Label4.Text = "Click to visit our web site and purchase a license."
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Font = New Font("Tahoma", 9.75F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label5.Location = New Point(12, 139)
        Label5.Name = "Label5"
        Label5.Size = New Size(119, 16)
        Label5.TabIndex = 9
        Label5.Text = "I Have a License!"
        ' 
        ' Label6
        ' 
        Label6.Font = New Font("Tahoma", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label6.Location = New Point(12, 15)
        Label6.Name = "Label6"
        Label6.Size = New Size(337, 23)
        Label6.TabIndex = 10
        Label6.Text = "Unregistered Trial Version"
        Label6.TextAlign = ContentAlignment.TopCenter
        ' 
        ' cmdPurchase
        ' 
        cmdPurchase.Appearance.BackColor = Color.DarkGreen
        cmdPurchase.Appearance.Font = New Font("Tahoma", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cmdPurchase.Appearance.ForeColor = Color.Yellow
        cmdPurchase.Appearance.Options.UseBackColor = True
        cmdPurchase.Appearance.Options.UseFont = True
        cmdPurchase.Appearance.Options.UseForeColor = True
        cmdPurchase.Appearance.Options.UseTextOptions = True
        cmdPurchase.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        cmdPurchase.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        cmdPurchase.Location = New Point(278, 64)
        cmdPurchase.Name = "cmdPurchase"
        cmdPurchase.Size = New Size(91, 49)
        cmdPurchase.TabIndex = 24
        cmdPurchase.Text = "Purchase a License"
        ' 
        ' cmdActivate
        ' 
        cmdActivate.Appearance.BackColor = Color.DarkGreen
        cmdActivate.Appearance.Font = New Font("Tahoma", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cmdActivate.Appearance.ForeColor = Color.Yellow
        cmdActivate.Appearance.Options.UseBackColor = True
        cmdActivate.Appearance.Options.UseFont = True
        cmdActivate.Appearance.Options.UseForeColor = True
        cmdActivate.Appearance.Options.UseTextOptions = True
        cmdActivate.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        cmdActivate.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        cmdActivate.Location = New Point(278, 192)
        cmdActivate.Name = "cmdActivate"
        cmdActivate.Size = New Size(91, 49)
        cmdActivate.TabIndex = 25
        cmdActivate.Text = "Register"
        ' 
        ' Label7
        ' 
        Label7.Font = New Font("Tahoma", 9.75F, FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(17, 259)
        Label7.Name = "Label7"
        Label7.Size = New Size(250, 33)
        Label7.TabIndex = 26
        Label7.Text = "Lost your License Key?  Email info@vendor.example for help."
        ' 
        ' frmRegister
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(377, 314)
        Controls.Add(Label7)
        Controls.Add(cmdActivate)
        Controls.Add(cmdPurchase)
        Controls.Add(Label6)
        Controls.Add(Label5)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(txtLicenseKey)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "frmRegister"
        Text = "Registration"
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents txtLicenseKey As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents cmdPurchase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdActivate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label7 As Label
End Class
