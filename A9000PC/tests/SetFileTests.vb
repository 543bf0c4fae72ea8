Imports System.Reflection

''' <summary>
''' The .mtx/.mix file layer as FormConfig's WriteSetFile/ReadSetFile call it: WriteMtxData/ReadMtxData
''' and WriteMixData/ReadMixData on a ClassSetData (ModuleSetFile is a Friend module, so through
''' reflection).
''' </summary>
Public Class SetFileTests

    ''' <summary>
    ''' Calls a public shared method of the Friend module by name. Its status is returned: 0 on
    ''' success, 2 when a mix file is read as matrix, and 3 for another identifier, as the tests
    ''' below expect.
    ''' </summary>
    Private Shared Function CallSetFile(ByVal name As String, ByRef bytes() As Byte, ByVal sdat As ClassSetData) As Integer
        Dim args() As Object = {bytes, sdat}
        Dim ret As Object = GetType(ClassSetData).Assembly.GetType("A9000_PC.ModuleSetFile").GetMethod(name).Invoke(Nothing, args)
        ' Reflection writes a ByRef result back into the args array, not into the caller's
        ' variable, so the bytes are copied out from there.
        bytes = CType(args(0), Byte())
        Return CInt(ret)
    End Function

    ''' <summary>Writes sdat with writer, reads the bytes with reader into a cleared setting and returns that.</summary>
    Private Shared Function RoundTrip(ByVal sdat As ClassSetData, ByVal writer As String, ByVal reader As String) As ClassSetData
        ' Starts with Nothing; the writer fills the array.
        Dim bytes() As Byte = Nothing
        Assert.Equal(0, CallSetFile(writer, bytes, sdat))
        Dim back As New ClassSetData
        ' The reader gets a cleared setting, so any value that is not read back shows up as a
        ' difference.
        back.Clear()
        Assert.Equal(0, CallSetFile(reader, bytes, back))
        Return back
    End Function

    ''' <summary>Slot modules, names, contact input, input and output EQ and delay away from their defaults.</summary>
    Private Shared Function Setting(ByVal mode As Integer) As ClassSetData
        Dim sd As New ClassSetData
        sd.Clear()
        sd.Mode = mode
        ' Slots 0, 1, 4 and 5 are given modules, and DevelopSlotSetModule is called after them.
        sd(0) = GeneralConst.ModuleD001
        sd(1) = GeneralConst.ModuleAn001
        sd(4) = GeneralConst.ModuleT001
        sd(5) = GeneralConst.ModuleC001
        sd.DevelopSlotSetModule()
        sd.Inputs.Name(0) = "MIC_1"
        sd.Outputs.Name(1) = "ZONE2"
        sd.Keylock.Input(1) = True
        sd.Keylock.Password = "1234"
        sd.Cins(4).Use = 2
        sd.Cins(4).Selection = 1
        sd.Cins(4).VolStep = 3
        sd.Inputs(0).D001.Eq.OnOff = True
        sd.Inputs(0).D001.Eq.Item(1).Gain = 3
        sd.Inputs(0).D001.Eq.Item(1).Freq = 20
        sd.Outputs(2).Eq.Item(0).Q = 4
        sd.Outputs(0).Delay.Time = 7
        Return sd
    End Function

    Private Shared Sub AssertSame(ByVal sd As ClassSetData, ByVal back As ClassSetData)
        ' ClassCmpData takes a copy of sd and compares it with what was read back; the mode is
        ' then compared on its own.
        Dim cmp As New ClassCmpData
        cmp.Copy(sd)
        Assert.True(cmp.Equal(back))
        Assert.Equal(sd.Mode, back.Mode)
        ' ClassKeylockData.Equal leaves the password out.
        Assert.Equal("1234", back.Keylock.Password)
    End Sub

    <Fact>
    Public Sub MatrixSettingReadsBackEqual()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix)
        ' Event fields are set away from their defaults, so the .mtx round trip covers events too.
        sd.Events(0).Use = 1
        sd.Events(0).Input = 2
        sd.Events(0)(3) = True
        sd.Events(0).Trigger = 2
        sd.Events(0).Selection(0) = 5

        AssertSame(sd, RoundTrip(sd, "WriteMtxData", "ReadMtxData"))
    End Sub

    <Fact>
    Public Sub MixerSettingReadsBackEqual()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer)
        ' Scene names at both ends, indexes 0 and 31, plus data in scenes 2 and 3, cover the scene
        ' parts that only .mix carries.
        sd.Scenes.Name(0) = "OPENING"
        sd.Scenes.Name(31) = "CLOSE"
        sd.Scenes(2).Inputs(0).Ducker.OnOff = True
        sd.Scenes(2).Inputs(0).Ducker.Depth = 10
        sd.Scenes(3).Output(1).Delay.Time = 9

        AssertSame(sd, RoundTrip(sd, "WriteMixData", "ReadMixData"))
    End Sub

    <Fact>
    Public Sub MixerFileReadAsMatrixGivesModeError()
        Dim bytes() As Byte = Nothing
        CallSetFile("WriteMixData", bytes, Setting(ClassSetData.enumMODE.Mixer))

        ' A mix file read as matrix gives status 2.
        Assert.Equal(2, CallSetFile("ReadMtxData", bytes, New ClassSetData))
    End Sub

    <Fact>
    Public Sub OtherIdentifierGivesVersionError()
        Dim bytes() As Byte = Nothing
        CallSetFile("WriteMtxData", bytes, Setting(ClassSetData.enumMODE.Matrix))
        ' The identifier "A-9000_V1.00Data" follows the 4-byte record header; make it V2.00.
        bytes(4 + 8) = AscW("2"c)

        Assert.Equal(3, CallSetFile("ReadMtxData", bytes, New ClassSetData))
    End Sub

    <Fact>
    Public Sub AdjustQueueGivesHexFrame()
        ' Command 5, length 2 and data 10 and 255 are written as two uppercase hex digits each, in
        ' that order, giving "05" "02" "0A" "FF". Reading the string also empties the queue, so
        ' Count is 0 afterwards.
        Dim q As New ClassAdjustsData
        Dim dat As New ClassAdjustData
        dat.Command = 5
        dat.DataLength = 2
        dat.Data(0) = 10
        dat.Data(1) = 255
        q.AddData(dat)

        Assert.Equal("05020AFF", q.GetDataString())
        Assert.Equal(0, CInt(q.Count))
    End Sub

End Class
