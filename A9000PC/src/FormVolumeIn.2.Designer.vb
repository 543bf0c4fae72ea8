Partial Class FormVolumeIn
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxLoudness4 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelLoudness5 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLoudness5 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelLoudness6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLoudness6 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelLoudness7 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLoudness7 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelLoudness8 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLoudness8 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelPhantom8 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPhantom8 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxTick8 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelVol8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTreble8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBass8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSensitivity8 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelVol2 As System.Windows.Forms.Panel
    Friend WithEvents PanelVol3 As System.Windows.Forms.Panel
    Friend WithEvents PanelVol4 As System.Windows.Forms.Panel
    Friend WithEvents PanelVol5 As System.Windows.Forms.Panel
    Friend WithEvents PanelVol6 As System.Windows.Forms.Panel
    Friend WithEvents PanelVol7 As System.Windows.Forms.Panel
    Friend WithEvents PanelVol8 As System.Windows.Forms.Panel
    Friend WithEvents PanelPowerOn As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxPowerOn As System.Windows.Forms.PictureBox

End Class
