Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox603 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents b1pBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1pBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents h1pBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox601 As System.Windows.Forms.GroupBox
    Friend WithEvents t1TopBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1TopBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L1TopBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents L3TopBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L2TopBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2TopBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TopConnectionTools As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip700 As System.Windows.Forms.ToolStrip
    Friend WithEvents Plate1Beam4ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate3Beam4ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate2Beam4ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Zoom11NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox702 As System.Windows.Forms.GroupBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents n1Sbeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1Sbeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2Sbeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents t1Sbeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h2Sbeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1Sbeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox703 As System.Windows.Forms.GroupBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents b1pBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1pBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label

End Class
