Partial Class FormSaveLoad
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelScene2 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene2 As System.Windows.Forms.Label
    Friend WithEvents PanelScene4 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene4 As System.Windows.Forms.Label
    Friend WithEvents PanelScene3 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene3 As System.Windows.Forms.Label
    Friend WithEvents PanelScene6 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene6 As System.Windows.Forms.Label
    Friend WithEvents PanelScene5 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene5 As System.Windows.Forms.Label
    Friend WithEvents PanelScene8 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene8 As System.Windows.Forms.Label
    Friend WithEvents PanelScene7 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene7 As System.Windows.Forms.Label
    Friend WithEvents PanelScene16 As System.Windows.Forms.Panel
    Friend WithEvents PanelScene15 As System.Windows.Forms.Panel
    Friend WithEvents PanelScene14 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene14 As System.Windows.Forms.Label
    Friend WithEvents PanelScene13 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene13 As System.Windows.Forms.Label
    Friend WithEvents PanelScene12 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene12 As System.Windows.Forms.Label
    Friend WithEvents PanelScene11 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene11 As System.Windows.Forms.Label
    Friend WithEvents PanelScene10 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene10 As System.Windows.Forms.Label
    Friend WithEvents PanelScene9 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene9 As System.Windows.Forms.Label
    Friend WithEvents PanelScene32 As System.Windows.Forms.Panel
    Friend WithEvents PanelScene31 As System.Windows.Forms.Panel
    Friend WithEvents PanelScene30 As System.Windows.Forms.Panel
    Friend WithEvents PanelScene28 As System.Windows.Forms.Panel
End Class
