' Declares the controls of part of the main form, a DevExpress XtraForm: nine step check boxes
' with nine matching picture-box icons, ten progress bars, a link label and a status label. Each
' is a Friend WithEvents field, so methods of MainForm can attach to its events with Handles
' clauses, and assigning a new control to a field moves those handlers to it.
Imports ddx.common
Imports ddx.registry
Imports ddx.msg
Imports Microsoft.Win32
Imports ddx.functions
Imports LidorSystems.IntegralUI.Lists

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents StepIcon1 As System.Windows.Forms.PictureBox
    Friend WithEvents StepCheck1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StepIcon2 As System.Windows.Forms.PictureBox
    Friend WithEvents StepIcon3 As System.Windows.Forms.PictureBox
    Friend WithEvents StepCheck2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StepIcon4 As System.Windows.Forms.PictureBox
    Friend WithEvents StepCheck3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StepIcon5 As System.Windows.Forms.PictureBox
    Friend WithEvents StepCheck4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StepIcon6 As System.Windows.Forms.PictureBox
    Friend WithEvents StepCheck5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StepCheck6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StepIcon7 As System.Windows.Forms.PictureBox
    Friend WithEvents StepCheck7 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' There are ten progress bars but only nine step pairs, so a bar's number does not have to
    ''' match a step's number.
    ''' </summary>
    Friend WithEvents ProgressBar1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar2 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar3 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar4 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar5 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar6 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar7 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar8 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar9 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ProgressBar10 As DevExpress.XtraEditors.ProgressBarControl
    ''' <summary>
    ''' Declaration order here sets neither layout nor tab order; those come from each control's own
    ''' properties, such as TabIndex.
    ''' </summary>
    Friend WithEvents StepCheck8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StepCheck9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StepIcon8 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link is clicked.
    ''' </summary>
    Friend WithEvents DetailsLink As System.Windows.Forms.LinkLabel
    Friend WithEvents StepIcon9 As System.Windows.Forms.PictureBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
End Class
