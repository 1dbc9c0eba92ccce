Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents h1SCBottomBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBottomBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox704 As System.Windows.Forms.GroupBox
    Friend WithEvents t1SCBottomBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCBottomBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents bSCBottomBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCTopBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCTopBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCBottomBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBottomBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCBottomBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents h1SCBottomBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBottomBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents PrintDrawPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents MenuItemGridLineEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents t1BottomBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1BottomBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L1BottomBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L3BottomBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L2BottomBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2BottomBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
End Class
