Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents L1TopBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents L3TopBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L2TopBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2TopBeam2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents LeftConnectionTools As System.Windows.Forms.PictureBox
    Friend WithEvents TopBeam3ToolStripSplitButtonEn As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents IPBBeam3ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IPEBeam3ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPE2Beam3ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BoxBeam3ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IBeam3ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomBeam4ToolStripSplitButtonEn As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents IPBBeam4ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IPEBeam4ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPE2Beam4ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BoxBeam4ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IBeam4ToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip600 As System.Windows.Forms.ToolStrip
    Friend WithEvents Plate1Beam3ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate3Beam3ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate2Beam3ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Zoom10NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox602 As System.Windows.Forms.GroupBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents n1Sbeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1Sbeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2Sbeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents t1Sbeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h2Sbeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1Sbeam3NumericUpDown As System.Windows.Forms.NumericUpDown

End Class
