Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FormFishBone
    Inherits System.Windows.Forms.Form

    '■■■■■ 定数 ■■■■■

    ''' <summary>
    ''' m_SetData.Mode as the layout routines name it. Vox is the matrix mode (priority, power-on,
    ''' VOX and ducker), Gate the mixer mode (scenes, gate, ducker and NOM).
    ''' </summary>
    Private Enum ModeEnum As Integer
        Vox = ClassSetData.enumMODE.Matrix
        Gate = ClassSetData.enumMODE.Mixer
    End Enum

    ''' <summary>
    ''' m_SetData.SubMode of the matrix mode. Paging is the Normal sub-mode (0), the one with preset
    ''' events and no power-on input.
    ''' </summary>
    Private Enum SubModeEnum As Integer
        Paging = ModuleCommon.GeneralConst.SubModeOrigin
    End Enum

    ''' <summary>
    ''' m_SetData.Mode as the ducker, NOM and button routines name it. Both names stand for the
    ''' mixer mode (1): the stereo-link lock, ducker priority, NOM and the output DELAY button exist
    ''' only there.
    ''' </summary>
    Private Enum CtpMode As Integer
        Mixer = ClassSetData.enumMODE.Mixer
        Normal = ClassSetData.enumMODE.Mixer
    End Enum

    ''' <summary>
    ''' m_SetData.SubMode that hides the input trigger buttons: the Normal sub-mode (0), where
    ''' preset events route the inputs instead.
    ''' </summary>
    Private Enum CtpSubMode As Integer
        InputToZone = ModuleCommon.GeneralConst.SubModeOrigin
    End Enum

    ''' <summary>
    ''' Module codes of an input (m_SetData.InputSetModule).
    ''' </summary>
    Private Enum CtpInputModule As Integer
        D001 = ModuleCommon.GeneralConst.ModuleD001
        An001 = ModuleCommon.GeneralConst.ModuleAn001
        Zp001 = ModuleCommon.GeneralConst.ModuleZp001
        M900 = ModuleCommon.GeneralConst.ModuleM900
    End Enum

    ''' <summary>
    ''' Module codes of an output (m_SetData.OutputSetModule): PowerAmp is T-001, SpPowerAmp the main
    ''' body (7) and RemoteLineUp the 900 module, which gets no output buttons.
    ''' </summary>
    Private Enum CtpOutputModule As Integer
        PowerAmp = ModuleCommon.GeneralConst.ModuleT001
        SpPowerAmp = 7
        RemoteLineUp = ModuleCommon.GeneralConst.ModuleM900
    End Enum

    ''' <summary>
    ''' Inputs.PowerOn values, the indexes of m_PowerOnItems: Input1 is In1 (0) and Link is Last
    ''' (32).
    ''' </summary>
    Private Enum CtpPowerOn As Integer
        Input1 = 0
        Link = 32
    End Enum

    ''' <summary>
    ''' Inputs(i).Priority 7, shown as "8": the inputs the power-on list offers.
    ''' </summary>
    Private Enum CtpPriority As Integer
        P7_Level = ModuleCommon.GeneralConst.PriorityNo8
    End Enum

    ''' <summary>
    ''' Inputs(i).Priority 7, shown as "8": the item a ZP-001 input is not offered.
    ''' </summary>
    Private Enum CtpInPriority As Integer
        P7_Level = ModuleCommon.GeneralConst.PriorityNo8
    End Enum

    ''' <summary>
    ''' Inputs(i).Ducker.Priority values, the indexes of m_DuckerPriorityItems: P2_Level
    ''' ("Priority1") is offered on D-001 only, PXOR ("Priority2") on every module.
    ''' </summary>
    Private Enum CtpDuckerPriority As Integer
        P2_Level = 2
        PXOR = 3
    End Enum

    '■■■■■ 変数 ■■■■■

    Private m_SetData As ClassSetData

    ''' <summary>
    ''' These arrays stay Nothing until assigned, and none is filled where it is declared. Reading
    ''' Length or an item before they are set throws NullReferenceException.
    ''' </summary>
    Private m_PriorityLevelItems As String()
    Private m_PowerOnItems As String()
    Private m_InPriorityItems As String()
    Private m_VoxSensitivityItems As String()
    Private m_VoxReleaseTimeItems As String()
    Private m_DuckerDepthItems As String()
    Private m_DuckerPriorityItems As String()
    Private m_NomAttenuationItems As String()

    '■■■■■ インスタンス ■■■■■

#Disable Warning BC40000, BC42043, BC42105, BC42107
    'Form は Windows フォーム デザイナのサポートに必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonInComp8 As System.Windows.Forms.Button
    Friend WithEvents ButtonInEq8 As System.Windows.Forms.Button
    Friend WithEvents ButtonInVol8 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxInPriority8 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInName8 As System.Windows.Forms.Label
    Friend WithEvents PanelIn7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ButtonInVol7, ButtonInEq7 and ButtonInComp7 are declared further down beside ButtonEvent,
    ''' not in this group. The fields do not follow channel order, so check all eight suffixes when
    ''' adding a per-channel control.
    ''' </summary>
    Friend WithEvents ComboBoxInPriority7 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInName7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelScene As System.Windows.Forms.Panel
    Friend WithEvents LabelSceneTitle As System.Windows.Forms.Label
    Friend WithEvents LabelSceneName As System.Windows.Forms.Label

    Friend WithEvents LabelPriority As Label
    Friend WithEvents PictureBox10 As PictureBox
    ''' <summary>
    ''' Each VOX row n from 1 to 8 uses the same suffix on PanelVox, LabelVoxCh, CheckBoxVox,
    ''' ComboBoxVoxA, ComboBoxVoxB, CheckBoxDucker, ComboBoxDuckerA, ComboBoxDuckerB, CheckBoxNom,
    ''' ComboBoxNom, LabelVox, LabelDucker and LabelNom. The channel 1 VOX combo boxes and all eight
    ''' rows' check boxes are declared in a later group.
    ''' </summary>
    Friend WithEvents PanelVox1 As Panel
    Friend WithEvents LabelVoxCh1 As Label
    Friend WithEvents ComboBoxNom1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxDuckerB1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxDuckerA1 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelVox2 As Panel
    Friend WithEvents ComboBoxDuckerB2 As ComboBox
    Friend WithEvents ComboBoxDuckerA2 As ComboBox
    Friend WithEvents ComboBoxNom2 As ComboBox
    Friend WithEvents ComboBoxVoxB2 As ComboBox
    Friend WithEvents ComboBoxVoxA2 As ComboBox
    Friend WithEvents LabelVoxCh2 As Label
    Friend WithEvents PanelVox3 As Panel
    Friend WithEvents ComboBoxDuckerB3 As ComboBox
    Friend WithEvents ComboBoxDuckerA3 As ComboBox
    Friend WithEvents ComboBoxNom3 As ComboBox
    Friend WithEvents ComboBoxVoxB3 As ComboBox
    Friend WithEvents ComboBoxVoxA3 As ComboBox
    Friend WithEvents LabelVoxCh3 As Label
    Friend WithEvents PanelVox4 As Panel
    Friend WithEvents ComboBoxDuckerB4 As ComboBox
    Friend WithEvents ComboBoxDuckerA4 As ComboBox
    Friend WithEvents ComboBoxNom4 As ComboBox
    Friend WithEvents ComboBoxVoxB4 As ComboBox
    Friend WithEvents ComboBoxVoxA4 As ComboBox
    Friend WithEvents LabelVoxCh4 As Label
    Friend WithEvents PanelVox5 As Panel
    Friend WithEvents ComboBoxDuckerB5 As ComboBox
    Friend WithEvents ComboBoxDuckerA5 As ComboBox
    Friend WithEvents ComboBoxNom5 As ComboBox
    Friend WithEvents ComboBoxVoxB5 As ComboBox
    Friend WithEvents ComboBoxVoxA5 As ComboBox
    Friend WithEvents LabelVoxCh5 As Label
    Friend WithEvents PanelVox6 As Panel
    Friend WithEvents ComboBoxDuckerB6 As ComboBox
    Friend WithEvents ComboBoxDuckerA6 As ComboBox
    Friend WithEvents ComboBoxNom6 As ComboBox
    Friend WithEvents ComboBoxVoxB6 As ComboBox
    Friend WithEvents ComboBoxVoxA6 As ComboBox

#Enable Warning BC40000, BC42043, BC42105, BC42107

End Class
