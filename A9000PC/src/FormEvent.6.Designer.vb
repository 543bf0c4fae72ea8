Partial Class FormEvent
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxInOut291 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut288 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut287 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut286 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut285 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut284 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut283 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut282 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut281 As System.Windows.Forms.PictureBox

    Friend WithEvents PictureBoxInOut278 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut277 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut276 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut275 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut274 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut273 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut272 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut271 As System.Windows.Forms.PictureBox

    Friend WithEvents PictureBoxInOut268 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut267 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut266 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut265 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut264 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut263 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut262 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut261 As System.Windows.Forms.PictureBox

    Friend WithEvents PictureBoxInOut258 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut257 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut256 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut255 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut254 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut253 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut252 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInOut251 As System.Windows.Forms.PictureBox

    Friend WithEvents PictureBoxInOut023 As System.Windows.Forms.PictureBox

    Friend WithEvents ComboBoxUse2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse6 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse8 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse7 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse16 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo16 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse15 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo15 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse14 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEventNo14 As System.Windows.Forms.Label

End Class
