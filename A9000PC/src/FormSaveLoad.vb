' Partial Windows Forms class that keeps the form's editing state and its per-scene panels,
' labels, radio buttons and check boxes. The constructor builds the designer controls first and
' then calls InitFormControls. Dispose releases the designer's component container before the base
' form cleans up.
Imports Microsoft.Office.Interop

Partial Public Class FormSaveLoad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the ClassSetData instance the form works with; it starts as Nothing until assigned.
    ''' </summary>
    Private m_SetData As ClassSetData
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Private m_SceneIndex As Integer '편집중인 씬인덱스
    ''' <summary>
    ''' Starts as False until assigned.
    ''' </summary>
    Private m_bEditing As Boolean

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses,
    ''' and Friend makes the controls reachable from elsewhere in the assembly.
    ''' </summary>
    Friend WithEvents PanelLast As System.Windows.Forms.Panel
    Friend WithEvents PanelScene1 As System.Windows.Forms.Panel
    Friend WithEvents LabelLast As System.Windows.Forms.Label
    Friend WithEvents LabelScene1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each numbered scene pairs a RadioButton with a CheckBox. In Windows Forms, radio buttons
    ''' that share a parent container are mutually exclusive, while check boxes toggle
    ''' independently.
    ''' </summary>
    Friend WithEvents RadioButtonPowerOnScene13 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene12 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene12 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene11 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene11 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene10 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene10 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene9 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene9 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene32 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene32 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene31 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene31 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene30 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene30 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene29 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene29 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene28 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene28 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene27 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene27 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene26 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene26 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene25 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene25 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene24 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene24 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene23 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene23 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene22 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene22 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene21 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene21 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene20 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene20 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene19 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene19 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene18 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene18 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDeleteScene17 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonPowerOnScene17 As System.Windows.Forms.RadioButton
    Friend WithEvents PanelScene29 As System.Windows.Forms.Panel
    Friend WithEvents LabelScene16 As System.Windows.Forms.Label
    Friend WithEvents LabelScene15 As System.Windows.Forms.Label
    Friend WithEvents LabelSceneExplanation As System.Windows.Forms.Label

    ''' <summary>
    ''' InitializeComponent must run first so the designer-created controls exist before
    ''' InitFormControls is called; swapping the two calls would leave the controls as Nothing at
    ''' that point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        InitFormControls()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not finalization, so managed
        ' components are released only then. The Nothing check covers a designer that never
        ' created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even when components is Nothing, so the form's own handle and
        ' child controls are still released.
        MyBase.Dispose(disposing)
    End Sub
End Class
