Partial Public Class FormSaveLoad
    Inherits System.Windows.Forms.Form

    ' The controls of scenes 1 to 32 in scene order, so array index i is scene index i.
    Private m_LabelScene() As System.Windows.Forms.Label
    Private m_TextBoxSceneName() As System.Windows.Forms.TextBox
    Private m_RadioButtonPowerOnScene() As System.Windows.Forms.RadioButton
    Private m_CheckBoxDeleteScene() As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' The settings whose scenes are saved, loaded, named and deleted. The dialog works on this
    ''' object directly, so every change is already in the caller's data when it closes.
    ''' </summary>
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal value As ClassSetData)
            m_SetData = value
        End Set
    End Property

    ''' <summary>
    ''' The selected scene, 0 to 31, or -1 for none. Set it before the dialog is shown; the callers
    ''' pass SetData.SceneIndex, so the scene saved or loaded last starts selected.
    ''' </summary>
    Public Property SceneIndex() As Integer
        Get
            Return m_SceneIndex
        End Get
        Set(ByVal value As Integer)
            m_SceneIndex = value
        End Set
    End Property

    ''' <summary>
    ''' True while the live inputs, outputs and paging zones hold edits that no scene holds. The
    ''' caller sets it before the dialog is shown. SAVE and LOAD clear it, because the live
    ''' settings then equal the scene in SetData.SceneIndex, and the I/O configuration takes a new
    ''' baseline when it reads False back.
    ''' </summary>
    Public Property Editing() As Boolean
        Get
            Return m_bEditing
        End Get
        Set(ByVal value As Boolean)
            m_bEditing = value
        End Set
    End Property

    'フォームの初期化
    Private Sub InitFormControls()

        m_LabelScene = New System.Windows.Forms.Label() {LabelScene1, LabelScene2, LabelScene3, LabelScene4, LabelScene5, LabelScene6, LabelScene7, LabelScene8, _
            LabelScene9, LabelScene10, LabelScene11, LabelScene12, LabelScene13, LabelScene14, LabelScene15, LabelScene16, _
            LabelScene17, LabelScene18, LabelScene19, LabelScene20, LabelScene21, LabelScene22, LabelScene23, LabelScene24, _
            LabelScene25, LabelScene26, LabelScene27, LabelScene28, LabelScene29, LabelScene30, LabelScene31, LabelScene32}
        m_TextBoxSceneName = New System.Windows.Forms.TextBox() {TextBoxSceneName1, TextBoxSceneName2, TextBoxSceneName3, TextBoxSceneName4, TextBoxSceneName5, TextBoxSceneName6, TextBoxSceneName7, TextBoxSceneName8, _
            TextBoxSceneName9, TextBoxSceneName10, TextBoxSceneName11, TextBoxSceneName12, TextBoxSceneName13, TextBoxSceneName14, TextBoxSceneName15, TextBoxSceneName16, _
            TextBoxSceneName17, TextBoxSceneName18, TextBoxSceneName19, TextBoxSceneName20, TextBoxSceneName21, TextBoxSceneName22, TextBoxSceneName23, TextBoxSceneName24, _
            TextBoxSceneName25, TextBoxSceneName26, TextBoxSceneName27, TextBoxSceneName28, TextBoxSceneName29, TextBoxSceneName30, TextBoxSceneName31, TextBoxSceneName32}
        m_RadioButtonPowerOnScene = New System.Windows.Forms.RadioButton() {RadioButtonPowerOnScene1, RadioButtonPowerOnScene2, RadioButtonPowerOnScene3, RadioButtonPowerOnScene4, RadioButtonPowerOnScene5, RadioButtonPowerOnScene6, RadioButtonPowerOnScene7, RadioButtonPowerOnScene8, _
            RadioButtonPowerOnScene9, RadioButtonPowerOnScene10, RadioButtonPowerOnScene11, RadioButtonPowerOnScene12, RadioButtonPowerOnScene13, RadioButtonPowerOnScene14, RadioButtonPowerOnScene15, RadioButtonPowerOnScene16, _
            RadioButtonPowerOnScene17, RadioButtonPowerOnScene18, RadioButtonPowerOnScene19, RadioButtonPowerOnScene20, RadioButtonPowerOnScene21, RadioButtonPowerOnScene22, RadioButtonPowerOnScene23, RadioButtonPowerOnScene24, _
            RadioButtonPowerOnScene25, RadioButtonPowerOnScene26, RadioButtonPowerOnScene27, RadioButtonPowerOnScene28, RadioButtonPowerOnScene29, RadioButtonPowerOnScene30, RadioButtonPowerOnScene31, RadioButtonPowerOnScene32}
        m_CheckBoxDeleteScene = New System.Windows.Forms.CheckBox() {CheckBoxDeleteScene1, CheckBoxDeleteScene2, CheckBoxDeleteScene3, CheckBoxDeleteScene4, CheckBoxDeleteScene5, CheckBoxDeleteScene6, CheckBoxDeleteScene7, CheckBoxDeleteScene8, _
            CheckBoxDeleteScene9, CheckBoxDeleteScene10, CheckBoxDeleteScene11, CheckBoxDeleteScene12, CheckBoxDeleteScene13, CheckBoxDeleteScene14, CheckBoxDeleteScene15, CheckBoxDeleteScene16, _
            CheckBoxDeleteScene17, CheckBoxDeleteScene18, CheckBoxDeleteScene19, CheckBoxDeleteScene20, CheckBoxDeleteScene21, CheckBoxDeleteScene22, CheckBoxDeleteScene23, CheckBoxDeleteScene24, _
            CheckBoxDeleteScene25, CheckBoxDeleteScene26, CheckBoxDeleteScene27, CheckBoxDeleteScene28, CheckBoxDeleteScene29, CheckBoxDeleteScene30, CheckBoxDeleteScene31, CheckBoxDeleteScene32}

        ' A scene name takes 7 bytes in the .mix file, so no longer name can be typed.
        For i As Integer = 0 To 31
            m_TextBoxSceneName(i).MaxLength = 7
        Next

    End Sub

    Private Sub FormSaveLoad_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without data, nothing is filled in, and every handler below returns early.
        If m_SetData Is Nothing Then Return

        '表示初期化
        UpdateDisplay()
    End Sub

    Private Sub FormSaveLoad_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Nothing is pending here: names, the power-on choice, saves, loads and deletes are
        ' written to SetData as they happen.
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the live inputs, outputs and paging zones into the selected scene, which becomes the
    ''' current scene. Nothing happens while no scene is selected.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        If m_SetData Is Nothing Then Return
        If m_SceneIndex < 0 Or m_SceneIndex > 31 Then Return

        Dim i As Integer
        With m_SetData.Scenes(m_SceneIndex)
            For i = 0 To 7
                .CopyInput(i, m_SetData.Inputs(i))
                .CopyOutput(i, m_SetData.Outputs(i))
            Next
            For i = 0 To 3
                .CopyPagingZone(i, m_SetData.Paging.PagingZone(i))
            Next
        End With
        m_SetData.SceneIndex = m_SceneIndex
        m_bEditing = False

        ShowWarning(FormWarning.enumWarning.SceneSaveComplete, Me)
    End Sub

    ''' <summary>
    ''' After SceneLoad is answered Yes, copies the selected scene back into the live inputs,
    ''' outputs and paging zones, and that scene becomes the current scene. Any other answer, or
    ''' no selected scene, changes nothing.
    ''' </summary>
    Private Sub ButtonLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click
        If m_SetData Is Nothing Then Return
        If m_SceneIndex < 0 Or m_SceneIndex > 31 Then Return

        If ShowWarning(FormWarning.enumWarning.SceneLoad, Me) <> Windows.Forms.DialogResult.Yes Then Return

        Dim i As Integer
        With m_SetData.Scenes(m_SceneIndex)
            For i = 0 To 7
                m_SetData.Inputs(i).Copy(.Inputs(i))
                m_SetData.Outputs(i).Copy(.Output(i))
            Next
            For i = 0 To 3
                m_SetData.Paging.PagingZone(i).Copy(.PagingZone(i))
            Next
        End With
        m_SetData.SceneIndex = m_SceneIndex
        m_bEditing = False

        ShowWarning(FormWarning.enumWarning.SceneLoadComplete, Me)
    End Sub

    ''' <summary>
    ''' Clears every scene whose DEL box is ticked back to its factory state, as
    ''' ClassScenesData.Clear gives it: default inputs, outputs and paging zones and the name
    ''' "SCENE" and its number. The .mix file has no "empty" mark, so a deleted scene is saved with
    ''' those defaults. Deleting the current scene leaves SetData with none (-1).
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If m_SetData Is Nothing Then Return

        For i As Integer = 0 To 31
            If m_CheckBoxDeleteScene(i).Checked Then
                m_SetData.Scenes(i).Clear()
                m_SetData.Scenes.Name(i) = "SCENE" & CStr(i + 1)
                If m_SetData.SceneIndex = i Then
                    m_SetData.SceneIndex = -1
                End If
            End If
        Next

        ' Shows the default names and clears the DEL boxes.
        UpdateDisplay()
    End Sub

    Private Sub PanelScene_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelScene1.Click, PanelScene2.Click, PanelScene3.Click, PanelScene4.Click, PanelScene5.Click, PanelScene6.Click, PanelScene7.Click, PanelScene8.Click, PanelScene9.Click, PanelScene10.Click, PanelScene11.Click, PanelScene12.Click, PanelScene13.Click, PanelScene14.Click, PanelScene15.Click, PanelScene16.Click, PanelScene17.Click, PanelScene18.Click, PanelScene19.Click, PanelScene20.Click, PanelScene21.Click, PanelScene22.Click, PanelScene23.Click, PanelScene24.Click, PanelScene25.Click, PanelScene26.Click, PanelScene27.Click, PanelScene28.Click, PanelScene29.Click, PanelScene30.Click, PanelScene31.Click, PanelScene32.Click, LabelScene1.Click, LabelScene2.Click, LabelScene3.Click, LabelScene4.Click, LabelScene5.Click, LabelScene6.Click, LabelScene7.Click, LabelScene8.Click, LabelScene9.Click, LabelScene10.Click, LabelScene11.Click, LabelScene12.Click, LabelScene13.Click, LabelScene14.Click, LabelScene15.Click, LabelScene16.Click, LabelScene17.Click, LabelScene18.Click, LabelScene19.Click, LabelScene20.Click, LabelScene21.Click, LabelScene22.Click, LabelScene23.Click, LabelScene24.Click, LabelScene25.Click, LabelScene26.Click, LabelScene27.Click, LabelScene28.Click, LabelScene29.Click, LabelScene30.Click, LabelScene31.Click, LabelScene32.Click
        ' The panel and the "No.n" label of scene n both select scene index n - 1.
        m_SceneIndex = GetStringNumber(DirectCast(sender, System.Windows.Forms.Control).Name) - 1

        UpdateSelect()
    End Sub

    Private Sub TextBoxSceneName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSceneName1.TextChanged, TextBoxSceneName2.TextChanged, TextBoxSceneName3.TextChanged, TextBoxSceneName4.TextChanged, TextBoxSceneName5.TextChanged, TextBoxSceneName6.TextChanged, TextBoxSceneName7.TextChanged, TextBoxSceneName8.TextChanged, TextBoxSceneName9.TextChanged, TextBoxSceneName10.TextChanged, TextBoxSceneName11.TextChanged, TextBoxSceneName12.TextChanged, TextBoxSceneName13.TextChanged, TextBoxSceneName14.TextChanged, TextBoxSceneName15.TextChanged, TextBoxSceneName16.TextChanged, TextBoxSceneName17.TextChanged, TextBoxSceneName18.TextChanged, TextBoxSceneName19.TextChanged, TextBoxSceneName20.TextChanged, TextBoxSceneName21.TextChanged, TextBoxSceneName22.TextChanged, TextBoxSceneName23.TextChanged, TextBoxSceneName24.TextChanged, TextBoxSceneName25.TextChanged, TextBoxSceneName26.TextChanged, TextBoxSceneName27.TextChanged, TextBoxSceneName28.TextChanged, TextBoxSceneName29.TextChanged, TextBoxSceneName30.TextChanged, TextBoxSceneName31.TextChanged, TextBoxSceneName32.TextChanged
        ' The designer sets the texts before SetData is given, so those changes are ignored.
        If m_SetData Is Nothing Then Return

        Dim TextBox As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        m_SetData.Scenes.Name(GetStringNumber(TextBox.Name) - 1) = TextBox.Text
    End Sub

    Private Sub RadioButtonPowerOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonPowerOnLast.CheckedChanged, RadioButtonPowerOnScene1.CheckedChanged, RadioButtonPowerOnScene2.CheckedChanged, RadioButtonPowerOnScene3.CheckedChanged, RadioButtonPowerOnScene4.CheckedChanged, RadioButtonPowerOnScene5.CheckedChanged, RadioButtonPowerOnScene6.CheckedChanged, RadioButtonPowerOnScene7.CheckedChanged, RadioButtonPowerOnScene8.CheckedChanged, RadioButtonPowerOnScene9.CheckedChanged, RadioButtonPowerOnScene10.CheckedChanged, RadioButtonPowerOnScene11.CheckedChanged, RadioButtonPowerOnScene12.CheckedChanged, RadioButtonPowerOnScene13.CheckedChanged, RadioButtonPowerOnScene14.CheckedChanged, RadioButtonPowerOnScene15.CheckedChanged, RadioButtonPowerOnScene16.CheckedChanged, RadioButtonPowerOnScene17.CheckedChanged, RadioButtonPowerOnScene18.CheckedChanged, RadioButtonPowerOnScene19.CheckedChanged, RadioButtonPowerOnScene20.CheckedChanged, RadioButtonPowerOnScene21.CheckedChanged, RadioButtonPowerOnScene22.CheckedChanged, RadioButtonPowerOnScene23.CheckedChanged, RadioButtonPowerOnScene24.CheckedChanged, RadioButtonPowerOnScene25.CheckedChanged, RadioButtonPowerOnScene26.CheckedChanged, RadioButtonPowerOnScene27.CheckedChanged, RadioButtonPowerOnScene28.CheckedChanged, RadioButtonPowerOnScene29.CheckedChanged, RadioButtonPowerOnScene30.CheckedChanged, RadioButtonPowerOnScene31.CheckedChanged, RadioButtonPowerOnScene32.CheckedChanged
        If m_SetData Is Nothing Then Return

        Dim RadioButton As System.Windows.Forms.RadioButton = DirectCast(sender, System.Windows.Forms.RadioButton)
        ' The button being cleared raises the event too; only the one turned on counts.
        If Not RadioButton.Checked Then Return

        ' Scene n gives PowerOn n - 1, and LAST gives 32.
        If RadioButton Is RadioButtonPowerOnLast Then
            m_SetData.Scenes.PowerOn = 32
        Else
            m_SetData.Scenes.PowerOn = GetStringNumber(RadioButton.Name) - 1
        End If

        ' Each radio button sits alone in its own panel, so Windows Forms does not clear the
        ' others; UpdatePowerOn does.
        UpdatePowerOn()
    End Sub

    'コントロールの表示更新
    Private Sub UpdateDisplay()
        For i As Integer = 0 To 31
            m_TextBoxSceneName(i).Text = m_SetData.Scenes.Name(i)
            m_CheckBoxDeleteScene(i).Checked = False
        Next

        UpdatePowerOn()
        UpdateSelect()
    End Sub

    'Power On更新
    Private Sub UpdatePowerOn()
        RadioButtonPowerOnLast.Checked = (m_SetData.Scenes.PowerOn = 32)
        For i As Integer = 0 To 31
            m_RadioButtonPowerOnScene(i).Checked = (m_SetData.Scenes.PowerOn = i)
        Next
    End Sub

    ''' <summary>
    ''' Marks the selected scene by its "No.n" label in orange; the others stay white.
    ''' </summary>
    Private Sub UpdateSelect()
        For i As Integer = 0 To 31
            If i = m_SceneIndex Then
                m_LabelScene(i).ForeColor = System.Drawing.Color.Orange
            Else
                m_LabelScene(i).ForeColor = System.Drawing.Color.White
            End If
        Next
    End Sub

End Class
