''' <summary>
''' Edits a binary value: its name (read only) and its bytes in the hex editor; OK keeps the edit.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class BinaryValueForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ValueNameBox = New DevExpress.XtraEditors.TextEdit()
        Me.DataLabel = New DevExpress.XtraEditors.LabelControl()
        Me.HexEditor = New Be.Windows.Forms.HexBox()
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(10, 10)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Text = "Value name:"
        '
        'ValueNameBox
        '
        Me.ValueNameBox.Location = New System.Drawing.Point(22, 31)
        Me.ValueNameBox.Name = "ValueNameBox"
        Me.ValueNameBox.Properties.ReadOnly = True
        Me.ValueNameBox.Size = New System.Drawing.Size(316, 20)
        Me.ValueNameBox.TabStop = False
        '
        'DataLabel
        '
        Me.DataLabel.Location = New System.Drawing.Point(10, 62)
        Me.DataLabel.Name = "DataLabel"
        Me.DataLabel.Text = "Value data:"
        '
        'HexEditor
        '
        Me.HexEditor.Location = New System.Drawing.Point(22, 83)
        Me.HexEditor.Name = "HexEditor"
        Me.HexEditor.Size = New System.Drawing.Size(316, 120)
        Me.HexEditor.TabIndex = 0
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(123, 218)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(97, 28)
        Me.OkButton.TabIndex = 1
        Me.OkButton.Text = "OK"
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(241, 218)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(97, 28)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "Cancel"
        '
        'BinaryValueForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 256)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ValueNameBox)
        Me.Controls.Add(Me.DataLabel)
        Me.Controls.Add(Me.HexEditor)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BinaryValueForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Binary Value"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ValueNameBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HexEditor As Be.Windows.Forms.HexBox
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
End Class
