Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents b1SCBottomBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Plate4Beam2ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate4Beam1ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate4Beam3ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate4Beam4ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox404 As System.Windows.Forms.GroupBox
    Friend WithEvents t1SCBottomBeam1RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCBottomBeam1LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents bSCBottomBeam1LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCTopBeam1RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCTopBeam1LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCBottomBeam1RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBottomBeam1RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCBottomBeam1RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents h1SCBottomBeam1LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBottomBeam1LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox604 As System.Windows.Forms.GroupBox
    Friend WithEvents t1SCBottomBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCBottomBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents bSCBottomBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCTopBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCTopBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCBottomBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBottomBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCBottomBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
End Class
