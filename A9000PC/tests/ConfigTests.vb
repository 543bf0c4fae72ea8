Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection

''' <summary>
''' FormConfig as ModuleMain starts it (New FormConfig, shown so Load runs), driven through its
''' controls and menus. Its controls are Friend, so they are reached by name through reflection.
''' </summary>
Public Class ConfigTests

    ''' <summary>
    ''' Every field read below through reflection (m_SetData, msgbox_text, COMM_FILE_NAME,
    ''' EXCEL_FILE_NAME) is a non-public instance field, so each lookup uses this mask; with any
    ''' other mask GetField returns Nothing and the following GetValue throws.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Reads the form's m_SetData field directly, so the assertions check what the control handlers
    ''' stored rather than what the controls happen to display.
    ''' </summary>
    Private Shared Function SetData(ByVal frm As FormConfig) As ClassSetData
        Return CType(GetType(FormConfig).GetField("m_SetData", Flags).GetValue(frm), ClassSetData)
    End Function

    ''' <summary>Starts FormConfig and picks model and mode by combo index (-1 leaves it alone).</summary>
    Private Shared Function OpenConfig(ByVal model As Integer, ByVal mode As Integer) As FormConfig
        UseProgramFolder()
        Dim frm As New FormConfig
        ' Show raises Load, and the combo indices set below rely on the lists that are there once
        ' the form has loaded, so this order must be kept.
        frm.Show()
        ' Model is chosen before mode. Passing -1 skips the assignment, which leaves the form in
        ' the unchosen state that StartShowsResourceTexts and AboutShowsVersionWithTwoDigitMinor
        ' need.
        If model >= 0 Then Ctl(Of ComboBox)(frm, "ComboBoxModelSelect").SelectedIndex = model
        If mode >= 0 Then Ctl(Of ComboBox)(frm, "ComboBoxMode").SelectedIndex = mode
        Return frm
    End Function

    ''' <summary>Closes the form, answering Yes if it asks about unsaved changes.</summary>
    Private Shared Sub CloseConfig(ByVal frm As FormConfig)
        ' Closing may raise the unsaved-changes question; answering Yes lets Close go through
        ' instead of leaving the window open for the next test.
        WhileAnswering(Sub(d) Click(d, "Yes"), Sub() frm.Close())
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Answers FormWarning with Warning, a message box with OK (keeping its text) and the file
    ''' dialog by typing Path into its name box.
    ''' </summary>
    Private Class Answers
        ''' <summary>
        ''' Yes lets each warning through; tests that check a refusal set No before the dialog
        ''' appears.
        ''' </summary>
        Public Warning As String = "Yes"
        ''' <summary>
        ''' Typed into the file name box of a save or open dialog; the save and open tests set it
        ''' before clicking the menu.
        ''' </summary>
        Public Path As String
        ''' <summary>
        ''' Warnings and Messages keep the order in which the dialogs appeared, so a test can demand
        ''' exactly one with Assert.Single or check the text at a given position.
        ''' </summary>
        Public ReadOnly Warnings As New List(Of FormWarning.enumWarning)
        Public ReadOnly Messages As New List(Of String)

        ''' <summary>
        ''' Tells the three dialog kinds apart in a fixed order: FormWarning by type, then a message
        ''' box by its private msgbox_text field, and anything else is treated as a file dialog.
        ''' </summary>
        Public Sub Answer(ByVal d As Form)
            ' GetField gives Nothing on a form without this field, and that Nothing is what sends
            ' the dialog to the file-dialog branch.
            Dim text As FieldInfo = d.GetType().GetField("msgbox_text", Flags)
            If TypeOf d Is FormWarning Then
                Warnings.Add(CType(d, FormWarning).WarningCode)
                Click(d, Warning)
            ElseIf text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(d)))
                Click(d, "OK")
            Else
                ' Only an exact ComboBox in DropDown style is taken as the editable name box;
                ' subclasses and DropDownList combos, such as a file type list, are left alone.
                For Each c As ComboBox In Controls(d).OfType(Of ComboBox)()
                    If c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown Then c.Text = Path
                Next
                ' Mnemonic ampersands are removed before the comparison, so "&Open" and "&Save"
                ' match. First throws InvalidOperationException when neither button exists, which
                ' fails the test at this point.
                Dim ok As Button = Controls(d).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save")
                ok.PerformClick()
            End If
        End Sub

        ''' <summary>
        ''' Walks the whole control tree, yielding each control before its children, so the name box
        ''' and buttons are found even inside nested containers; a control with no children adds
        ''' only itself.
        ''' </summary>
        Private Shared Function Controls(ByVal c As Control) As IEnumerable(Of Control)
            Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Controls(x)))
        End Function
    End Class

    <Fact>
    Public Sub StartShowsResourceTexts()
        ' -1 for both leaves model and mode unchosen, the state of a fresh start.
        Dim frm As FormConfig = OpenConfig(-1, -1)

        Assert.Equal(Res("TitleConfig"), frm.Text)
        Assert.Equal(Res("MenuFile"), Ctl(Of MenuItem)(frm, "MenuItemFile").Text)
        Assert.Equal(Res("ModelSelect"), Ctl(Of Label)(frm, "LabelModelSelect").Text)
        ' The white labels stand on the placeholder art that the form's .resx holds.
        Assert.NotNull(frm.BackgroundImage)
        ' Until model and mode are chosen only the mode panel and a few menus are usable.
        Assert.False(Ctl(Of MenuItem)(frm, "MenuItemSave").Enabled)
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub StartFromAnotherFolderFindsTheTexts()
        UseProgramFolder()
        ' The title text is read while the current directory is still the program folder; the
        ' directory then moves to the temporary folder, so the form has to find its texts without
        ' relying on it.
        Dim title As String = Res("TitleConfig")
        Environment.CurrentDirectory = System.IO.Path.GetDirectoryName(TempFile("start"))
        Dim frm As New FormConfig
        frm.Show()

        Assert.Equal(title, frm.Text)
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub ModeChangeWithModulesAsksAndNoKeepsMode()
        Dim frm As FormConfig = OpenConfig(2, 0)   ' A9120DH, Matrix
        Dim subMode As ComboBox = Ctl(Of ComboBox)(frm, "ComboBoxMatrixSubMode")
        ' In matrix mode this model offers exactly two sub modes, Normal and BgmPage, in this
        ' order.
        Assert.Equal({Res("Normal"), Res("BgmPage")}, subMode.Items.Cast(Of String)())
        subMode.SelectedItem = Res("BgmPage")
        Assert.Equal(GeneralConst.SubModeNetwork2, CType(SetData(frm).SubMode, GeneralConst))
        ' A module in slot 1 is what makes the later mode change ask before going ahead.
        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("D001")

        Dim a As New Answers With {.Warning = "No"}
        ' Answering No to the Mode warning must leave the stored mode, the combo text and the
        ' module in slot 1 unchanged; index 0 of the setting is slot 1.
        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of ComboBox)(frm, "ComboBoxMode").SelectedIndex = 1)

        Assert.Equal(FormWarning.enumWarning.Mode, Assert.Single(a.Warnings))
        Assert.Equal(ClassSetData.enumMODE.Matrix, CType(SetData(frm).Mode, ClassSetData.enumMODE))
        Assert.Equal(Res("MatrixMode"), Ctl(Of ComboBox)(frm, "ComboBoxMode").SelectedItem)
        Assert.Equal(GeneralConst.ModuleD001, CType(SetData(frm)(0), GeneralConst))
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub SaveAsThenOpenShowsSameSettings()
        Dim path As String = TempFile("setting.mtx")
        Dim frm As FormConfig = OpenConfig(2, 0)
        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("D001")
        ' CheckName drops what ASCII cannot hold; the file turns the space into "_".
        Ctl(Of TextBox)(frm, "TextBoxInName1").Text = "MIC é1"
        Ctl(Of CheckBox)(frm, "CheckBoxKeyIn2").Checked = True
        ' CheckPassword keeps the digits 1 to 8.
        Ctl(Of TextBox)(frm, "TextBoxPassword").Text = "1290"
        ' From "1290" only 1 and 2 are kept, because 9 and 0 lie outside 1 to 8, so "12" is
        ' stored.
        Assert.Equal("12", SetData(frm).Keylock.Password)
        Dim a As New Answers With {.Path = path}
        ' The save menu asks for a file name through the file dialog, which a.Answer fills with
        ' path.
        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemAltSave").PerformClick())
        CloseConfig(frm)

        ' A new form is opened so the values checked below can only have come from the file.
        frm = OpenConfig(2, 0)
        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemOpen").PerformClick())

        Assert.Empty(a.Messages)
        ' After a successful open the title carries the file name after " - ".
        Assert.Equal(Res("TitleConfig") & " - setting.mtx", frm.Text)
        Assert.Equal(Res("D001"), Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem)
        Assert.Equal("MIC_1", Ctl(Of TextBox)(frm, "TextBoxInName1").Text)
        Assert.True(Ctl(Of CheckBox)(frm, "CheckBoxKeyIn2").Checked)
        Assert.Equal("12", Ctl(Of TextBox)(frm, "TextBoxPassword").Text)
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub SaveAsOtherExtensionWritesNoFile()
        ' The test expects a name ending in .txt to be refused with the save error message and no
        ' file to be written.
        Dim path As String = TempFile("setting.txt")
        Dim frm As FormConfig = OpenConfig(2, 0)
        Dim a As New Answers With {.Path = path}

        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemAltSave").PerformClick())

        Assert.Equal(Res("MessageSaveFileError"), Assert.Single(a.Messages))
        Assert.False(System.IO.File.Exists(path))
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub MixerFileRenamedMtxShowsModeMessage()
        Dim path As String = TempFile("mixer.mix")
        ' Saving in mixer mode writes a .mix file. Renaming it to .mtx gets it past the extension,
        ' so the refusal has to come from the mode stored in the file and is shown as
        ' MessageReadFileErrorMode.
        Dim frm As FormConfig = OpenConfig(2, 1)   ' Mixer
        Dim a As New Answers With {.Path = path}
        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemAltSave").PerformClick())
        a.Path = System.IO.Path.ChangeExtension(path, ".mtx")
        System.IO.File.Move(path, a.Path)

        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemOpen").PerformClick())

        Assert.Equal(Res("MessageReadFileErrorMode"), Assert.Single(a.Messages))
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub ExitWithUnsavedChangesAsksAndNoKeepsWindow()
        Dim frm As FormConfig = OpenConfig(2, 0)
        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("D001")

        ' No on the AppClose warning cancels the exit, so the window stays visible; CloseConfig
        ' then answers Yes to close it.
        Dim a As New Answers With {.Warning = "No"}
        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemExit").PerformClick())

        Assert.Equal(FormWarning.enumWarning.AppClose, Assert.Single(a.Warnings))
        Assert.True(frm.Visible)
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub ModuleComboStoresModuleAndShowsItsChannels()
        Dim frm As FormConfig = OpenConfig(2, 0)
        ' Slot 2 can hold a D-001 only after slot 1 does.
        Assert.DoesNotContain(Res("D001"), Ctl(Of ComboBox)(frm, "ComboBoxModule2").Items.Cast(Of String)())

        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("D001")

        Assert.Equal(GeneralConst.ModuleD001, CType(SetData(frm)(0), GeneralConst))
        ' The slot button shows its number and its module on two lines joined by vbCrLf.
        Assert.Equal(Res("ButtonNo1") & vbCrLf & Res("D001"), Ctl(Of Button)(frm, "ButtonSlot1").Text)
        ' Choosing the module shows that module's channel name boxes and also makes a D-001
        ' available in slot 2.
        Assert.True(Ctl(Of TextBox)(frm, "TextBoxInName2").Visible)
        Assert.Contains(Res("D001"), Ctl(Of ComboBox)(frm, "ComboBoxModule2").Items.Cast(Of String)())
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub AnSlotButtonOpensTheIoConfiguration()
        Dim frm As FormConfig = OpenConfig(2, 0)
        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("AN001")
        Dim opened As New List(Of Type)

        ' Records the type of every dialog that opens and closes each one, so a different form or
        ' an extra form fails the comparison with the single FormFishBone.
        WhileAnswering(Sub(d)
                           opened.Add(d.GetType())
                           d.Close()
                       End Sub, Sub() Ctl(Of Button)(frm, "ButtonSlot1").PerformClick())

        Assert.Equal({GetType(FormFishBone)}, opened)
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub LinkedInputsShowTheirLinkLineOnTheirSlot()
        Dim frm As FormConfig = OpenConfig(2, 0)
        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("D001")
        Ctl(Of ComboBox)(frm, "ComboBoxModule2").SelectedItem = Res("D001")
        Ctl(Of ComboBox)(frm, "ComboBoxModule3").SelectedItem = Res("900Module")
        Ctl(Of ComboBox)(frm, "ComboBoxModule4").SelectedItem = Res("900Module")
        Ctl(Of ComboBox)(frm, "ComboBoxModule5").SelectedItem = Res("900Module")
        Ctl(Of CheckBox)(frm, "CheckBoxInLink2").Checked = True
        Ctl(Of CheckBox)(frm, "CheckBoxInLink3").Checked = True

        ' Inputs 3 and 4 on the second D-001 are linked, and so are input 5 on slot 3 and input 6
        ' on slot 4; each bar draws its link line.
        For Each name As String In New String() {"PanelSlot2", "PanelSlot3"}
            Dim bar As Panel = Ctl(Of Panel)(frm, name)
            ' The bar is drawn off screen with DrawToBitmap, and pixel (380, 12) must be exactly
            ' RGB 183, 183, 71; the point depends on the panel's layout.
            Dim bmp As New Bitmap(bar.Width, bar.Height)
            bar.DrawToBitmap(bmp, New Rectangle(0, 0, bar.Width, bar.Height))
            Assert.Equal(Color.FromArgb(183, 183, 71).ToArgb(), bmp.GetPixel(380, 12).ToArgb())
        Next
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub KeyAllAndKeyInSetKeylock()
        Dim frm As FormConfig = OpenConfig(2, 0)
        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("D001")

        ' KeyIn1 is ticked first, so the test shows that KeyAll sets Keylock.All and greys out the
        ' per-input box.
        Ctl(Of CheckBox)(frm, "CheckBoxKeyIn1").Checked = True
        Assert.True(SetData(frm).Keylock.Input(0))
        Ctl(Of CheckBox)(frm, "CheckBoxKeyAll").Checked = True

        Assert.True(SetData(frm).Keylock.All)
        Assert.False(Ctl(Of CheckBox)(frm, "CheckBoxKeyIn1").Enabled)
        CloseConfig(frm)
    End Sub

    ''' <summary>Runs body with standard output captured, pumping messages until done is true.</summary>
    Private Shared Function Captured(ByVal body As Action, ByVal done As Func(Of Boolean)) As String
        Dim output As New System.IO.StringWriter
        Dim stdout As System.IO.TextWriter = Console.Out
        ' Console output is redirected so the program's trace lines can be searched afterwards;
        ' Finally puts the original writer back even if body or the loop throws.
        Console.SetOut(output)
        Try
            body()
            ' Pumps messages until done is true or 10 seconds have passed, so work that finishes
            ' through later window messages can complete; after the limit the function returns
            ' anyway and the assertions decide.
            Dim limit As Date = Date.Now.AddSeconds(10)
            Do
                Application.DoEvents()
            Loop Until done() Or Date.Now > limit
        Finally
            Console.SetOut(stdout)
        End Try
        Return output.ToString()
    End Function

    ''' <summary>
    ''' The form keeps its transfer file and workbooks in Application.StartupPath, which is the test
    ''' host's folder here: point them at the program's output folder, where the workbooks are.
    ''' </summary>
    Private Shared Sub UseProgramFiles(ByVal frm As FormConfig)
        For Each name As String In New String() {"COMM_FILE_NAME", "EXCEL_FILE_NAME"}
            Dim paths As String() = CType(GetType(FormConfig).GetField(name, Flags).GetValue(frm), String())
            For i As Integer = 0 To paths.Length - 1
                ' Each entry keeps only what follows its last backslash and is joined to the
                ' test's base directory; a name without a backslash has LastIndexOf -1 and is kept
                ' whole. The form sees the change because its own array is written in place.
                paths(i) = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, paths(i).Substring(paths(i).LastIndexOf("\"c) + 1))
            Next
        Next
    End Sub

    <Fact>
    Public Sub AboutShowsVersionWithTwoDigitMinor()
        Dim frm As FormConfig = OpenConfig(-1, -1)
        Dim shown As String = Nothing
        WhileAnswering(Sub(d)
                           shown = Ctl(Of Label)(d, "LabelVersion").Text
                           d.Close()
                       End Sub, Sub() Ctl(Of MenuItem)(frm, "MenuItemVersion").PerformClick())

        ' The label must be the Version text, a space, digits, a dot and exactly two digits, for
        ' example "Version 1.05".
        Assert.Matches("^" & Res("Version") & " [0-9]+\.[0-9]{2}$", shown)
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub CommSettingPicksPortAndBaudrate()
        Dim frm As FormConfig = OpenConfig(2, 0)
        WhileAnswering(Sub(d)
                           Ctl(Of ComboBox)(d, "ComboBoxPort").SelectedIndex = 2
                           Ctl(Of ComboBox)(d, "ComboBoxBaudrate").SelectedIndex = 0
                           Click(d, Res("ButtonClose"))
                       End Sub, Sub() Ctl(Of MenuItem)(frm, "MenuItemCommSetting").PerformClick())

        ' Port index 2 is stored as PortNo 2 but PortNoValue 3, and baud rate index 0 gives
        ' 115200.
        Assert.Equal(2, SetData(frm).Comm.PortNo)
        Assert.Equal(3, SetData(frm).Comm.PortNoValue)
        Assert.Equal(115200, SetData(frm).Comm.BaudrateValue)
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub UploadThenDownloadBringsTheUploadedSettingsBack()
        Dim frm As FormConfig = OpenConfig(2, 1)   ' Mixer
        ' Upload and download go through the transfer file, so its path is pointed at the base
        ' directory first.
        UseProgramFiles(frm)
        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("D001")
        Ctl(Of TextBox)(frm, "TextBoxInName1").Text = "UNIT"
        Dim a As New Answers With {.Warning = "Yes"}
        ' Waiting for frm.Enabled marks the end of the transfer; the confirm-backup message is the
        ' only message allowed.
        WhileAnswering(AddressOf a.Answer, Sub() Captured(Sub() Ctl(Of MenuItem)(frm, "MenuItemUpload").PerformClick(), _
                                                          Function() frm.Enabled))
        Assert.True(frm.Enabled)
        Assert.Empty(a.Messages.FindAll(Function(m) m <> Res("MessageConfirmBuckup")))

        ' The name is changed after the upload, so only a real download can bring "UNIT" back into
        ' both the setting and the text box.
        Ctl(Of TextBox)(frm, "TextBoxInName1").Text = "OTHER"
        WhileAnswering(AddressOf a.Answer, Sub() Captured(Sub() Ctl(Of MenuItem)(frm, "MenuItemDownload").PerformClick(), _
                                                          Function() frm.Enabled))

        Assert.Equal(FormWarning.enumWarning.Download, Assert.Single(a.Warnings))
        Assert.True(frm.Enabled)
        Assert.Equal("UNIT", SetData(frm).Inputs.Name(0))
        Assert.Equal("UNIT", Ctl(Of TextBox)(frm, "TextBoxInName1").Text)
        ' No COMM.mix may be left in the base directory after the download.
        Assert.False(System.IO.File.Exists(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "COMM.mix")))

        ' The unit holds a mixer setting: a download in matrix mode is refused with the mode message.
        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of ComboBox)(frm, "ComboBoxMode").SelectedIndex = 0)
        a.Messages.Clear()
        WhileAnswering(AddressOf a.Answer, Sub() Captured(Sub() Ctl(Of MenuItem)(frm, "MenuItemDownload").PerformClick(), _
                                                          Function() frm.Enabled And a.Messages.Count = 2))
        Assert.Equal(Res("MessageReadFileErrorMode"), a.Messages(1))
        CloseConfig(frm)
    End Sub

    <Fact>
    Public Sub PrintHandsTheInitFileToTheWorkbookAndDeletesIt()
        Dim saved As String = TempFile("print.mtx")
        Dim frm As FormConfig = OpenConfig(2, 0)
        UseProgramFiles(frm)
        Ctl(Of ComboBox)(frm, "ComboBoxModule1").SelectedItem = Res("D001")
        Dim a As New Answers With {.Path = saved}
        WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemAltSave").PerformClick())

        Dim report As String = Captured(Sub() WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemPrint").PerformClick()), _
                                        Function() True)
        Assert.Empty(a.Messages)

        Assert.Contains("ThisWorkbook.SetInitFile", report)
        Assert.Contains("9000Series_SettingsForMATRIX.xls", report)
        ' The reported size must equal the length of the saved file.
        Assert.Contains("size=" & New System.IO.FileInfo(saved).Length, report)
        ' The init file name is taken from "file=" up to the next white space; it must end in
        ' INIT.mtx and no longer exist once the print has finished.
        Dim init As String = System.Text.RegularExpressions.Regex.Match(report, "file=(\S+)").Groups(1).Value
        Assert.EndsWith("INIT.mtx", init)
        Assert.False(System.IO.File.Exists(init))

        ' Without its workbook the print fails with the print message.
        Dim book As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "9000Series_SettingsForMATRIX.xls")
        ' The workbook is moved aside and put back in Finally, so an exception cannot leave it
        ' missing for other tests.
        System.IO.File.Move(book, book & ".away")
        Try
            WhileAnswering(AddressOf a.Answer, Sub() Ctl(Of MenuItem)(frm, "MenuItemPrint").PerformClick())
        Finally
            System.IO.File.Move(book & ".away", book)
        End Try
        Assert.Equal(Res("MessagePrintError"), Assert.Single(a.Messages))
        CloseConfig(frm)
    End Sub

End Class
