Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents h1SCTopBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCTopBeam2LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox607 As System.Windows.Forms.GroupBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents bSCTopBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCTopBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCTopBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCTopBeam3RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents h1SCTopBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCTopBeam3LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox707 As System.Windows.Forms.GroupBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents bSCTopBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCTopBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCTopBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCTopBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents h1SCTopBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCTopBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ColumnTypeToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypeIPBToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnType2IPEToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnType3IPEToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnTypePlateGirderBoxToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypePlateGirderIToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypePlateGirderPlusIToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeamTypeToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
End Class
