Partial Class FormFishBone
    Inherits System.Windows.Forms.Form

    Private CH_LINE_COLOR As Color = Color.Gray
    Private m_CopyFunc As ClassCopyFunction = New ClassCopyFunction()
    Private m_PreScene As ClassSceneData = New ClassSceneData()

    Public Sub New()
        InitializeComponent()
        InitFormControls()
    End Sub

    'Form은 Dispose를 덮어써서 구성 요소 목록을 정리합니다.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents RadioButtonPaging1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaging2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaging3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaging4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaging5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaging6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaging7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaging8 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonPaging As System.Windows.Forms.Button
    Friend WithEvents LabelInName1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxInPriority1 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonInVol1 As System.Windows.Forms.Button
    Friend WithEvents ButtonInEq1 As System.Windows.Forms.Button
    Friend WithEvents ButtonInComp1 As System.Windows.Forms.Button
    Friend WithEvents PanelMatrix As System.Windows.Forms.Panel
    Friend WithEvents ButtonOutDelay1 As System.Windows.Forms.Button
    Friend WithEvents ButtonOutComp1 As System.Windows.Forms.Button
    Friend WithEvents ButtonOutEq1 As System.Windows.Forms.Button
    Friend WithEvents ButtonOutVol1 As System.Windows.Forms.Button
    Friend WithEvents LabelOutName1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelIn1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonInComp2 As System.Windows.Forms.Button
    Friend WithEvents ButtonInEq2 As System.Windows.Forms.Button
    Friend WithEvents ButtonInVol2 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxInPriority2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInName2 As System.Windows.Forms.Label
    Friend WithEvents PanelIn2 As System.Windows.Forms.Panel
    Friend WithEvents PanelIn3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonInComp3 As System.Windows.Forms.Button
    Friend WithEvents ButtonInEq3 As System.Windows.Forms.Button
    Friend WithEvents ButtonInVol3 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxInPriority3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInName3 As System.Windows.Forms.Label
    Friend WithEvents PanelIn4 As System.Windows.Forms.Panel
    Friend WithEvents ButtonInComp4 As System.Windows.Forms.Button
    Friend WithEvents ButtonInEq4 As System.Windows.Forms.Button
    Friend WithEvents ButtonInVol4 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxInPriority4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInName4 As System.Windows.Forms.Label
    Friend WithEvents PanelIn5 As System.Windows.Forms.Panel
    Friend WithEvents ButtonInComp5 As System.Windows.Forms.Button
    Friend WithEvents ButtonInEq5 As System.Windows.Forms.Button
    Friend WithEvents ButtonInVol5 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxInPriority5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInName5 As System.Windows.Forms.Label
    Friend WithEvents PanelIn6 As System.Windows.Forms.Panel
    Friend WithEvents ButtonInComp6 As System.Windows.Forms.Button
    Friend WithEvents ButtonInEq6 As System.Windows.Forms.Button
    Friend WithEvents ButtonInVol6 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxInPriority6 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInName6 As System.Windows.Forms.Label
    Friend WithEvents PanelIn8 As System.Windows.Forms.Panel
End Class
