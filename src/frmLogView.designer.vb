<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogView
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogView))
        Me.meLogView = New DevExpress.XtraEditors.MemoEdit()
        Me.cmdAddANote = New DevExpress.XtraEditors.SimpleButton()
        Me.pbGoStart = New System.Windows.Forms.PictureBox()
        Me.pbGoEnd = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblLogPath = New DevExpress.XtraEditors.LabelControl()
        CType(Me.meLogView.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGoStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGoEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'meLogView
        '
        Me.meLogView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.meLogView.Location = New System.Drawing.Point(12, 12)
        Me.meLogView.Name = "meLogView"
        Me.meLogView.Properties.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.meLogView.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meLogView.Properties.Appearance.Options.UseBackColor = True
        Me.meLogView.Properties.Appearance.Options.UseFont = True
        Me.meLogView.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.meLogView.Properties.NullText = "Failure Log"
        Me.meLogView.Size = New System.Drawing.Size(352, 464)
        Me.meLogView.TabIndex = 0
        Me.meLogView.TabStop = False
        '
        'cmdAddANote
        '
        Me.cmdAddANote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAddANote.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.cmdAddANote.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddANote.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdAddANote.Appearance.Options.UseBackColor = True
        Me.cmdAddANote.Appearance.Options.UseFont = True
        Me.cmdAddANote.Appearance.Options.UseForeColor = True
        Me.cmdAddANote.Appearance.Options.UseTextOptions = True
        Me.cmdAddANote.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdAddANote.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdAddANote.Location = New System.Drawing.Point(12, 488)
        Me.cmdAddANote.Name = "cmdAddANote"
        Me.cmdAddANote.Size = New System.Drawing.Size(92, 24)
        Me.cmdAddANote.TabIndex = 51
        Me.cmdAddANote.TabStop = False
        Me.cmdAddANote.Text = " Add A Note..."
        '
        'pbGoStart
        '
        Me.pbGoStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbGoStart.BackgroundImage = My.Resources.Resources.Go_Start
        Me.pbGoStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbGoStart.Location = New System.Drawing.Point(273, 482)
        Me.pbGoStart.Name = "pbGoStart"
        Me.pbGoStart.Size = New System.Drawing.Size(30, 30)
        Me.pbGoStart.TabIndex = 52
        Me.pbGoStart.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbGoStart, "Go to Start")
        '
        'pbGoEnd
        '
        Me.pbGoEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbGoEnd.BackgroundImage = My.Resources.Resources.Go_End
        Me.pbGoEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbGoEnd.Location = New System.Drawing.Point(321, 482)
        Me.pbGoEnd.Name = "pbGoEnd"
        Me.pbGoEnd.Size = New System.Drawing.Size(30, 30)
        Me.pbGoEnd.TabIndex = 53
        Me.pbGoEnd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbGoEnd, "Go To End")
        '
        'lblLogPath
        '
        Me.lblLogPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblLogPath.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogPath.Appearance.Options.UseFont = True
        Me.lblLogPath.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLogPath.Location = New System.Drawing.Point(12, 518)
        Me.lblLogPath.Name = "lblLogPath"
        Me.lblLogPath.Size = New System.Drawing.Size(339, 16)
        Me.lblLogPath.TabIndex = 55
        Me.lblLogPath.Text = "LabelControl1"
        '
        'frmLogView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(372, 565)
        Me.Controls.Add(Me.lblLogPath)
        Me.Controls.Add(Me.pbGoEnd)
        Me.Controls.Add(Me.pbGoStart)
        Me.Controls.Add(Me.cmdAddANote)
        Me.Controls.Add(Me.meLogView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLogView"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Failure Log"
        CType(Me.meLogView.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGoStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGoEnd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents meLogView As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmdAddANote As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pbGoStart As PictureBox
    Friend WithEvents pbGoEnd As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblLogPath As DevExpress.XtraEditors.LabelControl
End Class
