<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingServers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettingServers))
        Me.txtIP2Name = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIP1Name = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIP0Name = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdRestoreDefaults = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdTest0 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTest1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTest2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIP0A = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP0B = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP0C = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP0D = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP1A = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP1D = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP1C = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP1B = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP2A = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP2B = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP2C = New DevExpress.XtraEditors.TextEdit()
        Me.txtIP2D = New DevExpress.XtraEditors.TextEdit()
        CType(Me.txtIP2Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP1Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP0Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP0A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP0B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP0C.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP0D.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP1A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP1D.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP1C.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP1B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP2A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP2B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP2C.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIP2D.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtIP2Name
        '
        Me.txtIP2Name.Location = New System.Drawing.Point(77, 223)
        Me.txtIP2Name.Name = "txtIP2Name"
        Me.txtIP2Name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIP2Name.Properties.Appearance.Options.UseFont = True
        Me.txtIP2Name.Size = New System.Drawing.Size(137, 22)
        Me.txtIP2Name.TabIndex = 14
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(12, 226)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl22.TabIndex = 114
        Me.LabelControl22.Text = "Name"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(237, 196)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl23.TabIndex = 13
        Me.LabelControl23.Text = "."
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(181, 197)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl24.TabIndex = 12
        Me.LabelControl24.Text = "."
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(125, 197)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl25.TabIndex = 11
        Me.LabelControl25.Text = "."
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(12, 200)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl26.TabIndex = 110
        Me.LabelControl26.Text = "IP Address"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(12, 177)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl27.TabIndex = 109
        Me.LabelControl27.Text = "Target Server 3 ..."
        '
        'txtIP1Name
        '
        Me.txtIP1Name.Location = New System.Drawing.Point(77, 150)
        Me.txtIP1Name.Name = "txtIP1Name"
        Me.txtIP1Name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIP1Name.Properties.Appearance.Options.UseFont = True
        Me.txtIP1Name.Size = New System.Drawing.Size(137, 22)
        Me.txtIP1Name.TabIndex = 9
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(12, 153)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl16.TabIndex = 103
        Me.LabelControl16.Text = "Name"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(237, 124)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl17.TabIndex = 8
        Me.LabelControl17.Text = "."
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(181, 124)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl18.TabIndex = 7
        Me.LabelControl18.Text = "."
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(125, 124)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl19.TabIndex = 6
        Me.LabelControl19.Text = "."
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(12, 127)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl20.TabIndex = 99
        Me.LabelControl20.Text = "IP Address"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(12, 104)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl21.TabIndex = 98
        Me.LabelControl21.Text = "Target Server 2 ..."
        '
        'txtIP0Name
        '
        Me.txtIP0Name.Location = New System.Drawing.Point(77, 78)
        Me.txtIP0Name.Name = "txtIP0Name"
        Me.txtIP0Name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIP0Name.Properties.Appearance.Options.UseFont = True
        Me.txtIP0Name.Size = New System.Drawing.Size(137, 22)
        Me.txtIP0Name.TabIndex = 4
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(12, 81)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl14.TabIndex = 92
        Me.LabelControl14.Text = "Name"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(237, 52)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl15.TabIndex = 3
        Me.LabelControl15.Text = "."
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(181, 52)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "."
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(125, 52)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(5, 19)
        Me.LabelControl12.TabIndex = 1
        Me.LabelControl12.Text = "."
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(12, 55)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl11.TabIndex = 88
        Me.LabelControl11.Text = "IP Address"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(12, 33)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl10.TabIndex = 87
        Me.LabelControl10.Text = "Target Server 1 ..."
        '
        'cmdRestoreDefaults
        '
        Me.cmdRestoreDefaults.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.cmdRestoreDefaults.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRestoreDefaults.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdRestoreDefaults.Appearance.Options.UseBackColor = True
        Me.cmdRestoreDefaults.Appearance.Options.UseFont = True
        Me.cmdRestoreDefaults.Appearance.Options.UseForeColor = True
        Me.cmdRestoreDefaults.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdRestoreDefaults.Location = New System.Drawing.Point(6, 296)
        Me.cmdRestoreDefaults.Name = "cmdRestoreDefaults"
        Me.cmdRestoreDefaults.Size = New System.Drawing.Size(124, 23)
        Me.cmdRestoreDefaults.TabIndex = 12
        Me.cmdRestoreDefaults.TabStop = False
        Me.cmdRestoreDefaults.Text = "Restore Defaults"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(12, 10)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(278, 16)
        Me.LabelControl9.TabIndex = 85
        Me.LabelControl9.Text = "Edit Target Server Addresses and Names..."
        '
        'cmdTest0
        '
        Me.cmdTest0.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.cmdTest0.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTest0.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdTest0.Appearance.Options.UseBackColor = True
        Me.cmdTest0.Appearance.Options.UseFont = True
        Me.cmdTest0.Appearance.Options.UseForeColor = True
        Me.cmdTest0.Appearance.Options.UseTextOptions = True
        Me.cmdTest0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdTest0.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdTest0.Location = New System.Drawing.Point(225, 77)
        Me.cmdTest0.Name = "cmdTest0"
        Me.cmdTest0.Size = New System.Drawing.Size(65, 23)
        Me.cmdTest0.TabIndex = 116
        Me.cmdTest0.Text = "Test"
        '
        'cmdTest1
        '
        Me.cmdTest1.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.cmdTest1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTest1.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdTest1.Appearance.Options.UseBackColor = True
        Me.cmdTest1.Appearance.Options.UseFont = True
        Me.cmdTest1.Appearance.Options.UseForeColor = True
        Me.cmdTest1.Appearance.Options.UseTextOptions = True
        Me.cmdTest1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdTest1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdTest1.Location = New System.Drawing.Point(225, 149)
        Me.cmdTest1.Name = "cmdTest1"
        Me.cmdTest1.Size = New System.Drawing.Size(65, 23)
        Me.cmdTest1.TabIndex = 117
        Me.cmdTest1.Text = "Test"
        '
        'cmdTest2
        '
        Me.cmdTest2.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.cmdTest2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTest2.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdTest2.Appearance.Options.UseBackColor = True
        Me.cmdTest2.Appearance.Options.UseFont = True
        Me.cmdTest2.Appearance.Options.UseForeColor = True
        Me.cmdTest2.Appearance.Options.UseTextOptions = True
        Me.cmdTest2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdTest2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdTest2.Location = New System.Drawing.Point(225, 222)
        Me.cmdTest2.Name = "cmdTest2"
        Me.cmdTest2.Size = New System.Drawing.Size(65, 23)
        Me.cmdTest2.TabIndex = 118
        Me.cmdTest2.Text = "Test"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(6, 274)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(192, 16)
        Me.LabelControl1.TabIndex = 119
        Me.LabelControl1.Text = "Use Default Target Servers ..."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(6, 325)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(223, 65)
        Me.LabelControl2.TabIndex = 120
        Me.LabelControl2.Text = resources.GetString("LabelControl2.Text")
        '
        'txtIP0A
        '
        Me.txtIP0A.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP0A.Location = New System.Drawing.Point(77, 52)
        Me.txtIP0A.Name = "txtIP0A"
        Me.txtIP0A.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP0A.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP0A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP0A.Properties.Mask.EditMask = "F0"
        Me.txtIP0A.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP0A.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtIP0A.Properties.MaxLength = 3
        Me.txtIP0A.Size = New System.Drawing.Size(45, 20)
        Me.txtIP0A.TabIndex = 0
        '
        'txtIP0B
        '
        Me.txtIP0B.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP0B.Location = New System.Drawing.Point(133, 52)
        Me.txtIP0B.Name = "txtIP0B"
        Me.txtIP0B.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP0B.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP0B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP0B.Properties.Mask.EditMask = "F0"
        Me.txtIP0B.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP0B.Size = New System.Drawing.Size(45, 20)
        Me.txtIP0B.TabIndex = 1
        '
        'txtIP0C
        '
        Me.txtIP0C.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP0C.Location = New System.Drawing.Point(189, 52)
        Me.txtIP0C.Name = "txtIP0C"
        Me.txtIP0C.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP0C.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP0C.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP0C.Properties.Mask.EditMask = "F0"
        Me.txtIP0C.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP0C.Size = New System.Drawing.Size(45, 20)
        Me.txtIP0C.TabIndex = 2
        '
        'txtIP0D
        '
        Me.txtIP0D.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP0D.Location = New System.Drawing.Point(245, 52)
        Me.txtIP0D.Name = "txtIP0D"
        Me.txtIP0D.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP0D.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP0D.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP0D.Properties.Mask.EditMask = "F0"
        Me.txtIP0D.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP0D.Size = New System.Drawing.Size(45, 20)
        Me.txtIP0D.TabIndex = 3
        '
        'txtIP1A
        '
        Me.txtIP1A.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP1A.Location = New System.Drawing.Point(77, 124)
        Me.txtIP1A.Name = "txtIP1A"
        Me.txtIP1A.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP1A.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP1A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP1A.Properties.Mask.EditMask = "F0"
        Me.txtIP1A.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP1A.Size = New System.Drawing.Size(45, 20)
        Me.txtIP1A.TabIndex = 5
        '
        'txtIP1D
        '
        Me.txtIP1D.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP1D.Location = New System.Drawing.Point(245, 124)
        Me.txtIP1D.Name = "txtIP1D"
        Me.txtIP1D.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP1D.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP1D.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP1D.Properties.Mask.EditMask = "F0"
        Me.txtIP1D.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP1D.Size = New System.Drawing.Size(45, 20)
        Me.txtIP1D.TabIndex = 8
        '
        'txtIP1C
        '
        Me.txtIP1C.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP1C.Location = New System.Drawing.Point(189, 124)
        Me.txtIP1C.Name = "txtIP1C"
        Me.txtIP1C.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP1C.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP1C.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP1C.Properties.Mask.EditMask = "F0"
        Me.txtIP1C.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP1C.Size = New System.Drawing.Size(45, 20)
        Me.txtIP1C.TabIndex = 7
        '
        'txtIP1B
        '
        Me.txtIP1B.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP1B.Location = New System.Drawing.Point(133, 124)
        Me.txtIP1B.Name = "txtIP1B"
        Me.txtIP1B.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP1B.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP1B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP1B.Properties.Mask.EditMask = "F0"
        Me.txtIP1B.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP1B.Size = New System.Drawing.Size(45, 20)
        Me.txtIP1B.TabIndex = 6
        '
        'txtIP2A
        '
        Me.txtIP2A.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP2A.Location = New System.Drawing.Point(77, 197)
        Me.txtIP2A.Name = "txtIP2A"
        Me.txtIP2A.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP2A.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP2A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP2A.Properties.Mask.EditMask = "F0"
        Me.txtIP2A.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP2A.Size = New System.Drawing.Size(45, 20)
        Me.txtIP2A.TabIndex = 10
        '
        'txtIP2B
        '
        Me.txtIP2B.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP2B.Location = New System.Drawing.Point(133, 197)
        Me.txtIP2B.Name = "txtIP2B"
        Me.txtIP2B.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP2B.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP2B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP2B.Properties.Mask.EditMask = "F0"
        Me.txtIP2B.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP2B.Size = New System.Drawing.Size(45, 20)
        Me.txtIP2B.TabIndex = 11
        '
        'txtIP2C
        '
        Me.txtIP2C.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP2C.Location = New System.Drawing.Point(189, 197)
        Me.txtIP2C.Name = "txtIP2C"
        Me.txtIP2C.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP2C.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP2C.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP2C.Properties.Mask.EditMask = "F0"
        Me.txtIP2C.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP2C.Size = New System.Drawing.Size(45, 20)
        Me.txtIP2C.TabIndex = 12
        '
        'txtIP2D
        '
        Me.txtIP2D.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIP2D.Location = New System.Drawing.Point(245, 196)
        Me.txtIP2D.Name = "txtIP2D"
        Me.txtIP2D.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtIP2D.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIP2D.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtIP2D.Properties.Mask.EditMask = "F0"
        Me.txtIP2D.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtIP2D.Size = New System.Drawing.Size(45, 20)
        Me.txtIP2D.TabIndex = 13
        '
        'frmSettingServers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(305, 406)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cmdTest2)
        Me.Controls.Add(Me.cmdTest1)
        Me.Controls.Add(Me.cmdTest0)
        Me.Controls.Add(Me.txtIP2Name)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.LabelControl26)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.txtIP1Name)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.txtIP0Name)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cmdRestoreDefaults)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtIP0A)
        Me.Controls.Add(Me.txtIP0B)
        Me.Controls.Add(Me.txtIP0C)
        Me.Controls.Add(Me.txtIP0D)
        Me.Controls.Add(Me.txtIP1A)
        Me.Controls.Add(Me.txtIP1D)
        Me.Controls.Add(Me.txtIP1C)
        Me.Controls.Add(Me.txtIP1B)
        Me.Controls.Add(Me.txtIP2A)
        Me.Controls.Add(Me.txtIP2B)
        Me.Controls.Add(Me.txtIP2C)
        Me.Controls.Add(Me.txtIP2D)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingServers"
        Me.Text = "Target Servers"
        CType(Me.txtIP2Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP1Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP0Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP0A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP0B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP0C.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP0D.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP1A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP1D.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP1C.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP1B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP2A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP2B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP2C.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIP2D.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtIP2Name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIP1Name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIP0Name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdRestoreDefaults As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdTest0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTest1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTest2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIP0A As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP0B As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP0C As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP0D As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP1A As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP1D As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP1C As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP1B As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP2A As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP2B As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP2C As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIP2D As DevExpress.XtraEditors.TextEdit
End Class
