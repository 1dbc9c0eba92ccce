Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasePlatePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    Friend WithEvents InsertMaterialData As System.Windows.Forms.TabControl
    Friend WithEvents TabPageY As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents St52CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents St37CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents ResistanceSteel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FyLabel1 As System.Windows.Forms.Label
    Friend WithEvents FuLabel2 As System.Windows.Forms.Label
    Friend WithEvents FcLabel6 As System.Windows.Forms.Label
    Friend WithEvents FcLabel4 As System.Windows.Forms.Label
    Friend WithEvents FcLabel5 As System.Windows.Forms.Label
    Friend WithEvents ResistanceConcrete2 As System.Windows.Forms.Label
    Friend WithEvents MatrialButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPageX As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents Area1Label3 As System.Windows.Forms.Label
    Friend WithEvents FcLabel3 As System.Windows.Forms.Label
    Friend WithEvents FcLabel1 As System.Windows.Forms.Label
    Friend WithEvents Area1Label1 As System.Windows.Forms.Label
    Friend WithEvents FcLabel2 As System.Windows.Forms.Label
    Friend WithEvents Area1Label2 As System.Windows.Forms.Label
    Friend WithEvents Area2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Area2Label1 As System.Windows.Forms.Label
    Friend WithEvents ResistanceConcrete1 As System.Windows.Forms.Label
    Friend WithEvents FoundationArea As System.Windows.Forms.Label
    Friend WithEvents BaesPlateArea As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents SeismicEffect As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents Draw13 As System.Windows.Forms.PictureBox
    Friend WithEvents Draw23 As System.Windows.Forms.PictureBox
    Friend WithEvents BasePlateDataPanel As System.Windows.Forms.Panel
    Friend WithEvents InsertBasePlateData As System.Windows.Forms.TabControl
    Friend WithEvents TabPageA As System.Windows.Forms.TabPage
    Friend WithEvents StressPlateButtonA23 As System.Windows.Forms.Button
    Friend WithEvents StressPlateButtonA13 As System.Windows.Forms.Button
    Friend WithEvents StressPlateButtonA12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents bPlateCheckedPicture As System.Windows.Forms.PictureBox
    Friend WithEvents dPlateCheckedPicture As System.Windows.Forms.PictureBox
    Friend WithEvents tPlateNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents tPlateCheckedPicture As System.Windows.Forms.PictureBox
    Friend WithEvents dPlateNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bPlateNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bPlateLabel1 As System.Windows.Forms.Label
    Friend WithEvents bPlateLabel2 As System.Windows.Forms.Label
    Friend WithEvents dPlateLabel1 As System.Windows.Forms.Label
    Friend WithEvents dPlateLabel2 As System.Windows.Forms.Label
    Friend WithEvents tPlateLabel1 As System.Windows.Forms.Label
    Friend WithEvents tPlateLabel2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents V33_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents V22_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents M33_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents M22_NumericUpDown As System.Windows.Forms.NumericUpDown

End Class
