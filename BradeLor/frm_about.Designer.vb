<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_about
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_about))
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.link_updateemail = New System.Windows.Forms.LinkLabel
        Me.label_trial_text = New System.Windows.Forms.Label
        Me.label_trial_days = New DevExpress.XtraEditors.LabelControl
        Me.link_decidelater = New System.Windows.Forms.LinkLabel
        Me.link_purchase = New System.Windows.Forms.LinkLabel
        Me.link_recover = New System.Windows.Forms.LinkLabel
        Me.btn_activate = New DevExpress.XtraEditors.SimpleButton
        Me.text_registration = New DevExpress.XtraEditors.TextEdit
        Me.text_orderid = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.btn_close = New DevExpress.XtraEditors.SimpleButton
        Me.label_version = New System.Windows.Forms.Label
        Me.label_orderid = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.text_registration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.text_orderid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2007 Blue"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.BradeLor.My.Resources.Resources.jalnemex6_about3
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.link_updateemail)
        Me.Panel1.Controls.Add(Me.label_trial_text)
        Me.Panel1.Controls.Add(Me.label_trial_days)
        Me.Panel1.Controls.Add(Me.link_decidelater)
        Me.Panel1.Controls.Add(Me.link_purchase)
        Me.Panel1.Controls.Add(Me.link_recover)
        Me.Panel1.Controls.Add(Me.btn_activate)
        Me.Panel1.Controls.Add(Me.text_registration)
        Me.Panel1.Controls.Add(Me.text_orderid)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btn_close)
        Me.Panel1.Controls.Add(Me.label_version)
        Me.Panel1.Controls.Add(Me.label_orderid)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(539, 393)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = Global.BradeLor.My.Resources.Resources.res_16x16_help_round
        Me.PictureBox1.Location = New System.Drawing.Point(267, 51)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 58
        Me.PictureBox1.TabStop = False
        '
        'link_updateemail
        '
        Me.link_updateemail.AutoSize = True
        Me.link_updateemail.BackColor = System.Drawing.Color.White
        Me.link_updateemail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.link_updateemail.LinkColor = System.Drawing.Color.DarkGray
        Me.link_updateemail.Location = New System.Drawing.Point(450, 53)
        Me.link_updateemail.Name = "link_updateemail"
        Me.link_updateemail.Size = New System.Drawing.Size(69, 13)
        Me.link_updateemail.TabIndex = 57
        Me.link_updateemail.TabStop = True
        Me.link_updateemail.Text = "Update Email"
        Me.link_updateemail.Visible = False
        '
        'label_trial_text
        '
        Me.label_trial_text.AutoSize = True
        Me.label_trial_text.BackColor = System.Drawing.Color.White
        Me.label_trial_text.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_trial_text.ForeColor = System.Drawing.Color.SteelBlue
        Me.label_trial_text.Location = New System.Drawing.Point(347, 303)
        Me.label_trial_text.Name = "label_trial_text"
        Me.label_trial_text.Size = New System.Drawing.Size(162, 13)
        Me.label_trial_text.TabIndex = 56
        Me.label_trial_text.Text = "Day Free Trial Evaluation Period"
        Me.label_trial_text.Visible = False
        '
        'label_trial_days
        '
        Me.label_trial_days.Appearance.Font = New System.Drawing.Font("Segoe UI", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_trial_days.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.label_trial_days.Appearance.Options.UseFont = True
        Me.label_trial_days.Appearance.Options.UseForeColor = True
        Me.label_trial_days.Location = New System.Drawing.Point(398, 251)
        Me.label_trial_days.Name = "label_trial_days"
        Me.label_trial_days.Size = New System.Drawing.Size(52, 58)
        Me.label_trial_days.TabIndex = 55
        Me.label_trial_days.Text = "20"
        Me.label_trial_days.Visible = False
        '
        'link_decidelater
        '
        Me.link_decidelater.AutoSize = True
        Me.link_decidelater.BackColor = System.Drawing.Color.White
        Me.link_decidelater.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link_decidelater.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.link_decidelater.LinkColor = System.Drawing.Color.Chocolate
        Me.link_decidelater.Location = New System.Drawing.Point(440, 366)
        Me.link_decidelater.Name = "link_decidelater"
        Me.link_decidelater.Size = New System.Drawing.Size(79, 16)
        Me.link_decidelater.TabIndex = 12
        Me.link_decidelater.TabStop = True
        Me.link_decidelater.Text = "Decide later"
        '
        'link_purchase
        '
        Me.link_purchase.AutoSize = True
        Me.link_purchase.BackColor = System.Drawing.Color.White
        Me.link_purchase.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link_purchase.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.link_purchase.Location = New System.Drawing.Point(373, 340)
        Me.link_purchase.Name = "link_purchase"
        Me.link_purchase.Size = New System.Drawing.Size(146, 19)
        Me.link_purchase.TabIndex = 11
        Me.link_purchase.TabStop = True
        Me.link_purchase.Text = "Upgrade and Save"
        '
        'link_recover
        '
        Me.link_recover.AutoSize = True
        Me.link_recover.BackColor = System.Drawing.Color.White
        Me.link_recover.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.link_recover.LinkColor = System.Drawing.Color.DarkGray
        Me.link_recover.Location = New System.Drawing.Point(472, 97)
        Me.link_recover.Name = "link_recover"
        Me.link_recover.Size = New System.Drawing.Size(47, 13)
        Me.link_recover.TabIndex = 10
        Me.link_recover.TabStop = True
        Me.link_recover.Text = "Recover"
        '
        'btn_activate
        '
        Me.btn_activate.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_activate.Location = New System.Drawing.Point(428, 139)
        Me.btn_activate.Name = "btn_activate"
        Me.btn_activate.Size = New System.Drawing.Size(91, 28)
        Me.btn_activate.TabIndex = 9
        Me.btn_activate.Text = "Unlock"
        '
        'text_registration
        '
        Me.text_registration.Location = New System.Drawing.Point(266, 113)
        Me.text_registration.Name = "text_registration"
        Me.text_registration.Size = New System.Drawing.Size(253, 20)
        Me.text_registration.TabIndex = 8
        '
        'text_orderid
        '
        Me.text_orderid.Location = New System.Drawing.Point(266, 69)
        Me.text_orderid.Name = "text_orderid"
        Me.text_orderid.Size = New System.Drawing.Size(253, 20)
        Me.text_orderid.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Chocolate
        Me.Label2.Location = New System.Drawing.Point(285, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Registration:"
        '
        'btn_close
        '
        Me.btn_close.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_close.Location = New System.Drawing.Point(428, 340)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(91, 28)
        Me.btn_close.TabIndex = 5
        Me.btn_close.Text = "Done"
        '
        'label_version
        '
        Me.label_version.AutoSize = True
        Me.label_version.BackColor = System.Drawing.Color.White
        Me.label_version.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_version.ForeColor = System.Drawing.Color.DimGray
        Me.label_version.Location = New System.Drawing.Point(409, 9)
        Me.label_version.Name = "label_version"
        Me.label_version.Size = New System.Drawing.Size(113, 13)
        Me.label_version.TabIndex = 4
        Me.label_version.Text = "Version 6.0.5 (build xxx)"
        '
        'label_orderid
        '
        Me.label_orderid.AutoSize = True
        Me.label_orderid.BackColor = System.Drawing.Color.White
        Me.label_orderid.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_orderid.ForeColor = System.Drawing.Color.Chocolate
        Me.label_orderid.Location = New System.Drawing.Point(285, 53)
        Me.label_orderid.Name = "label_orderid"
        Me.label_orderid.Size = New System.Drawing.Size(66, 13)
        Me.label_orderid.TabIndex = 2
        Me.label_orderid.Text = "Order Email:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(17, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(518, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = Global.BradeLor.My.Resources.Resources.res_16x16_help_round
        Me.PictureBox2.Location = New System.Drawing.Point(267, 95)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 59
        Me.PictureBox2.TabStop = False
        '
        'frm_about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 393)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(545, 421)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(545, 421)
        Me.Name = "frm_about"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About XP Repair Pro 6"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.text_registration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.text_orderid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents label_orderid As System.Windows.Forms.Label
    Friend WithEvents label_version As System.Windows.Forms.Label
    Friend WithEvents btn_close As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_activate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents text_registration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents text_orderid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents link_recover As System.Windows.Forms.LinkLabel
    Friend WithEvents link_purchase As System.Windows.Forms.LinkLabel
    Friend WithEvents link_decidelater As System.Windows.Forms.LinkLabel
    Friend WithEvents label_trial_text As System.Windows.Forms.Label
    Friend WithEvents label_trial_days As DevExpress.XtraEditors.LabelControl
    Friend WithEvents link_updateemail As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
