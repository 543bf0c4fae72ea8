Partial Class FormEvent
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxEventSelection223 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection222 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection233 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection232 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection243 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection242 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection253 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection252 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection263 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection262 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection273 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection272 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection283 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection282 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection293 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection292 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection303 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection302 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection313 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection312 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection323 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection322 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxUEvent As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxUInput As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxUPriority As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxUTrigger As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLTrigger As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLPriority As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLInput As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLEvent As System.Windows.Forms.PictureBox
    Friend WithEvents LabelUParameter As System.Windows.Forms.Label
    Friend WithEvents PictureBoxUParameter As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLParameter As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLParameter As System.Windows.Forms.PictureBox

End Class
