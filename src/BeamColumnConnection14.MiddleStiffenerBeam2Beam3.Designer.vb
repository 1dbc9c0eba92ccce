Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents h1SCBeam1LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBeam1LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox509 As System.Windows.Forms.GroupBox
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents t1SCBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents bSCBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCBeam2RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents h1SCBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Plate6Beam2ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate6Beam3ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate6Beam4ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox609 As System.Windows.Forms.GroupBox
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents t1SCBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents bSCBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents h1SCBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox709 As System.Windows.Forms.GroupBox
    Friend WithEvents Label255 As System.Windows.Forms.Label
End Class
