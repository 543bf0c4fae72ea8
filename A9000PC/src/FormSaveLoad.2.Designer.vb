Partial Class FormSaveLoad
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelScene28 As System.Windows.Forms.Label
    Friend WithEvents PanelScene27 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene27 As System.Windows.Forms.Label
    Friend WithEvents PanelScene26 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene26 As System.Windows.Forms.Label
    Friend WithEvents PanelScene25 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene25 As System.Windows.Forms.Label
    Friend WithEvents PanelScene24 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene24 As System.Windows.Forms.Label
    Friend WithEvents PanelScene23 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene23 As System.Windows.Forms.Label
    Friend WithEvents PanelScene22 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene22 As System.Windows.Forms.Label
    Friend WithEvents PanelScene21 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene21 As System.Windows.Forms.Label
    Friend WithEvents PanelScene20 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene20 As System.Windows.Forms.Label
    Friend WithEvents PanelScene19 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene19 As System.Windows.Forms.Label
    Friend WithEvents PanelScene18 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene18 As System.Windows.Forms.Label
    Friend WithEvents PanelScene17 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene17 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelScene32 As System.Windows.Forms.Label
    Friend WithEvents LabelScene31 As System.Windows.Forms.Label
    Friend WithEvents LabelScene30 As System.Windows.Forms.Label
    Friend WithEvents LabelScene29 As System.Windows.Forms.Label
    Friend WithEvents LabelPowerOn1 As System.Windows.Forms.Label
    Friend WithEvents LabelPowerOn2 As System.Windows.Forms.Label
    Friend WithEvents LabelDel1 As System.Windows.Forms.Label
    Friend WithEvents LabelDel2 As System.Windows.Forms.Label
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents TextBoxSceneName1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSceneName2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSceneName4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSceneName3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSceneName6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSceneName5 As System.Windows.Forms.TextBox
End Class
