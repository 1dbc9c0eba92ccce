Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    Friend WithEvents br1h2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br1b2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br1h1_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br1b1_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br1h_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br1b_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents Weight53 As System.Windows.Forms.Label
    Friend WithEvents Weight6 As System.Windows.Forms.Label
    Friend WithEvents Weight51 As System.Windows.Forms.Label
    Friend WithEvents BracingLeft As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageG As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents br2t_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RBrasingHeight As System.Windows.Forms.Label
    Friend WithEvents RBrasingWidth As System.Windows.Forms.Label
    Friend WithEvents yFrame2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents xFrame2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RTopChamferHeight As System.Windows.Forms.Label
    Friend WithEvents RTopChamferWidth As System.Windows.Forms.Label
    Friend WithEvents RPBrasingThickness As System.Windows.Forms.Label
    Friend WithEvents RPBrasingHeight As System.Windows.Forms.Label
    Friend WithEvents RPBrasingWidth As System.Windows.Forms.Label
    Friend WithEvents RBotChamferHeight As System.Windows.Forms.Label
    Friend WithEvents RBotChamferWidth As System.Windows.Forms.Label
    Friend WithEvents br2h2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br2b2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br2h1_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br2b1_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br2h_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br2b_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents Weight63 As System.Windows.Forms.Label
    Friend WithEvents Weight7 As System.Windows.Forms.Label
    Friend WithEvents Weight61 As System.Windows.Forms.Label
    Friend WithEvents BracingRight As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageH As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents br3t_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TBrasingHeight As System.Windows.Forms.Label
    Friend WithEvents TBrasingWidth As System.Windows.Forms.Label
    Friend WithEvents TTopChamferHeight As System.Windows.Forms.Label
    Friend WithEvents TTopChamferWidth As System.Windows.Forms.Label
    Friend WithEvents TPBrasingThickness As System.Windows.Forms.Label
    Friend WithEvents TPBrasingHeight As System.Windows.Forms.Label
    Friend WithEvents TPBrasingWidth As System.Windows.Forms.Label
    Friend WithEvents TBotChamferHeight As System.Windows.Forms.Label
    Friend WithEvents TBotChamferWidth As System.Windows.Forms.Label
    Friend WithEvents yFrame3_NumericUpDown As System.Windows.Forms.NumericUpDown

End Class
