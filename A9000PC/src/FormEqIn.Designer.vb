Partial Class FormEqIn
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxGain6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq6 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType7 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable7 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq7 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType8 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable8 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq8 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType9 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable9 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq9 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType10 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable10 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq10 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType11 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable11 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain11 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType12 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable12 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq11 As System.Windows.Forms.ComboBox
    Friend WithEvents ucFilterGraph As A9000_PC.UserControlFilterGraph
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
