Partial Class frmSectionsConfig
    Inherits System.Windows.Forms.Form

    Friend WithEvents CmbDrainTYP1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGeometryTYP1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCalModel1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDampTYP1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMediumTYP1 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDrainTYP2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGeometryTYP2 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDrainTYP3 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDrainTYP4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMediumTYP2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGeometryTYP3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMediumTYP3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGeometryTYP4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMediumTYP4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCalModel2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCalModel3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCalModel4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDampTYP2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDampTYP3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDampTYP4 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Public WithEvents _fraLogger_0 As System.Windows.Forms.GroupBox
    Public WithEvents _lblLoggerTime_0 As System.Windows.Forms.Label
    Public WithEvents _fraLogger_1 As System.Windows.Forms.GroupBox
    Public WithEvents _lblLoggerTime_1 As System.Windows.Forms.Label
    Public WithEvents txtWRITETRENDS_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtWRITETRENDS_0 As System.Windows.Forms.TextBox
End Class
