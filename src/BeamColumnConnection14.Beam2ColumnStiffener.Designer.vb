Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents h1pBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox701 As System.Windows.Forms.GroupBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents t1TopBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1TopBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L1TopBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents L3TopBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L2TopBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2TopBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents BottomConnectionTools As System.Windows.Forms.PictureBox
    Friend WithEvents Zoom6NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Zoom7NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Zoom8NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents InsertConnectionData3 As System.Windows.Forms.TabControl
    Friend WithEvents Option1 As System.Windows.Forms.TabPage
    Friend WithEvents miniToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Rotate13NumericUpDown180 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Rotate12NumericUpDown180 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox504 As System.Windows.Forms.GroupBox
    Friend WithEvents t1SCBottomBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCBottomBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents bSCBottomBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCTopBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCTopBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCBottomBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBottomBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCBottomBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents h1SCBottomBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
End Class
